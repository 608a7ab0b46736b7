Partial Public Class frmSeriesAnalysis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the system entered on the form, then works through entries 1 to ressys in list order.
    ''' For each entry it searches for the largest daily withdrawal (TrialYield) the 16071-day record
    ''' can sustain within FailDays failure days. It then reruns that yield once to build the daily
    ''' series and stores what the entry passes downstream in DRAIN under its entry number. The
    ''' system yield shown is the last entry's yield. Any failed check shows a message and stops
    ''' before the simulation.
    ''' </summary>
    Public Sub btnSeriesFYE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeriesFYE.Click

        ' Determine number of reservoirs in the system
        Dim ressys As Integer
        ' The count sets how many numbered controls are read. A control with each number from 1 to
        ' this count must exist on the form.
        ressys = Convert.ToInt32(txtResCount.Text)

        txtSysFY.Text = ""
        ' Lets the cleared result repaint before the long calculation starts.
        Application.DoEvents()

        ' error trap reservoir selections to assure data are present for each reservoir
        Dim CBOI As ComboBox
        For m As Integer = 1 To ressys
            CBOI = CType(Me.Controls("cboResName" & m), ComboBox)
            If CBOI.SelectedItem = Nothing Then
                MsgBox("Please select a reservoir name for each system entry")
                Exit Sub
            ElseIf CBOI.Text = "None" Then
                MsgBox("Please select a reservoir name for each system entry")
                Exit Sub
            End If
        Next

        ' error trap demand management input
        If String.IsNullOrEmpty(txtFailDays.Text) Then
            ' A blank entry is taken as zero allowed failure days.
            txtFailDays.Text = 0
        ElseIf Not IsNumeric(txtFailDays.Text) Then
            MsgBox("Non-numeric value entered for reservoir failure criteria.  Please try again.")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtPctStorage.Text) Then
            txtPctStorage.Text = 0
        End If
        If String.IsNullOrEmpty(txtPctStorage1.Text) Then
            txtPctStorage1.Text = 0
        End If
        If String.IsNullOrEmpty(txtPctStorage2.Text) Then
            txtPctStorage2.Text = 0
        End If
        If Not IsNumeric(txtPctStorage.Text) Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf Not IsNumeric(txtPctStorage1.Text) Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf Not IsNumeric(txtPctStorage2.Text) Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf CDbl(txtPctStorage.Text) > 100 Or CDbl(txtPctStorage.Text) < 0 Then
            MsgBox("Please enter a value between 0 and 100 for demand management scenario percentages")
            Exit Sub
        ElseIf CDbl(txtPctStorage1.Text) > 100 Or CDbl(txtPctStorage1.Text) < 0 Then
            MsgBox("Please enter a value between 0 and 100 for demand management scenario percentages")
            Exit Sub
        ElseIf CDbl(txtPctStorage2.Text) > 100 Or CDbl(txtPctStorage2.Text) < 0 Then
            MsgBox("Please enter a value between 0 and 100 for demand management scenario percentages")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtPctReduction.Text) Then
            txtPctReduction.Text = 0
        End If
        If String.IsNullOrEmpty(txtPctReduction1.Text) Then
            txtPctReduction1.Text = 0
        End If
        If String.IsNullOrEmpty(txtPctReduction2.Text) Then
            txtPctReduction2.Text = 0
        End If
        If Not IsNumeric(txtPctReduction.Text) Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf Not IsNumeric(txtPctReduction1.Text) Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf Not IsNumeric(txtPctReduction2.Text) Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf CDbl(txtPctReduction.Text) > 100 Or CDbl(txtPctReduction.Text) < 0 Then
            MsgBox("Please enter a value between 0 and 100 for demand management scenario percentages")
            Exit Sub
        ElseIf CDbl(txtPctReduction1.Text) > 100 Or CDbl(txtPctReduction1.Text) < 0 Then
            MsgBox("Please enter a value between 0 and 100 for demand management scenario percentages")
            Exit Sub
        ElseIf CDbl(txtPctReduction2.Text) > 100 Or CDbl(txtPctReduction2.Text) < 0 Then
            MsgBox("Please enter a value between 0 and 100 for demand management scenario percentages")
            Exit Sub
        End If

        ' The thresholds must fall from level 1 to level 3, for example 50, 30, 10, to match the
        ' order of the restriction tests. On a mismatch only the message shows, and nothing else
        ' in this handler runs.
        If Val(txtPctStorage2.Text) > Val(txtPctStorage1.Text) Then
            MsgBox("plesae enter demand reduction scenario such that third level demand reductions" & vbCrLf & "will occur at a lower reservoir storage than second level reductions")
        ElseIf Val(txtPctStorage1.Text) > Val(txtPctStorage.Text) Then
            MsgBox("plesae enter demand reduction scenario such that second level demand reductions" & vbCrLf & "will occur at a lower reservoir storage than first level reductions")
        ElseIf Val(txtPctStorage1.Text) > Val(txtPctStorage.Text) Then

        Else
            For r As Integer = 1 To ressys
                ' error trap pump capacity data to assure numeric data are present for every reservoir
                Dim PCI As TextBox
                PCI = CType(Me.Controls("txtPumpCap" & r), TextBox)
                If PCI.Text = "" Then
                    ' A blank pump capacity gets a large default rather than an error.
                    PCI.Text = 1000000
                ElseIf Not IsNumeric(PCI.Text) Then
                    MsgBox("Non-numeric pump capacity entered.  Please try again.")
                    Exit Sub
                End If
            Next

            Application.DoEvents()

            ' The last entry's link method is not required here. The terminal count below still
            ' looks at every entry.
            For r As Integer = 1 To (ressys - 1)
                ' error trap how reservoirs are linked together
                Dim HowBox As ListBox
                HowBox = CType(Me.Controls("lstHowConnected" & r), ListBox)
                If String.IsNullOrEmpty(HowBox.SelectedItem) Then
                    MsgBox("Please indicate a water transport method for all reservoirs")
                    Exit Sub
                End If
            Next

            Dim term As Double
            For r As Integer = 1 To ressys
                Dim HowBox As ListBox
                HowBox = CType(Me.Controls("lstHowConnected" & r), ListBox)
                If HowBox.SelectedItem = "Terminal Reservoir" Then
                    term = term + 1
                End If
            Next
            ' Exactly one entry may be the terminal reservoir.
            If term > 1 Then
                MsgBox("Only one terminal reservoir may be specified.  Please enter terminal reservoir last.")
                Exit Sub
            ElseIf term < 1 Then
                MsgBox("No terminal reservoir is specified.  Please try again.")
                Exit Sub
            End If

            For r As Integer = 1 To ressys
                Dim ResBox As ComboBox
                ResBox = CType(Me.Controls("cboResName" & r), ComboBox)
                If ResBox.SelectedItem = "None" Then
                    MsgBox("No reservoir selected for reservoir " & r)
                    Exit Sub
                End If
            Next

            ' Each later entry is compared with every earlier one, so each pair is tested once.
            For r As Integer = 2 To ressys
                For m As Integer = 1 To r - 1
                    Dim ResBox1 As ComboBox
                    ResBox1 = CType(Me.Controls("cboResName" & m), ComboBox)
                    Dim ResBox2 As ComboBox
                    ResBox2 = CType(Me.Controls("cboResName" & r), ComboBox)
                    If ResBox1.SelectedItem = ResBox2.SelectedItem Then
                        MsgBox(ResBox1.SelectedItem & " is listed twice in this system.  Please remove one instance of this reservoir to continue")
                        Exit Sub
                    End If
                Next
            Next

            ' assure that a feeder reservoir is not entered more than once
            For r As Integer = 1 To ressys
                For m As Integer = 1 To 3
                    Dim FeedBox1 As ComboBox
                    FeedBox1 = CType(Me.Controls("cbofeeder" & m & r), ComboBox)
                    ' Each feeder name is compared with every feeder box at this entry and all
                    ' later ones. Pairs involving earlier entries were already compared when that
                    ' entry was the outer one. Empty boxes are skipped, and "None" in the inner
                    ' box never counts as a repeat.
                    Dim res1 As String = CStr(FeedBox1.SelectedItem)
                    If String.IsNullOrEmpty(res1) Then
                        ' do nothing
                    Else

                        ' error trap to assure that a reservoir is the feeder to at most one other reservoir
                        For s As Integer = r To ressys
                            For n As Integer = 1 To 3
                                If s = r And n = m Then

                                Else
                                    Dim FeedBox2 As ComboBox
                                    FeedBox2 = CType(Me.Controls("cbofeeder" & n & s), ComboBox)
                                    If FeedBox2.SelectedItem = "None" Then

                                    ElseIf FeedBox2.SelectedItem = res1 Then
                                        MsgBox(FeedBox1.SelectedItem & " is listed as a feeder reservoir twice.  Please check entries and try again.")
                                        Exit Sub
                                    End If
                                End If
                            Next
                        Next
                    End If


                Next
            Next


            ' error trap to assure that every reservoir is entered as the feeder
            ' to another reservoir, until that reservoir is the terminal reservoir
            For r As Integer = 1 To ressys - 1
                Dim TheRes As ComboBox
                TheRes = CType(Me.Controls("cboresname" & r), ComboBox)
                Dim TheResName As String = CStr(TheRes.SelectedItem)
                ' term is reused to count how many later entries name this reservoir as a feeder.
                ' Water may move only from an entry to a later one.
                term = 0
                For s As Integer = r + 1 To ressys
                    For t As Integer = 1 To 3
                        Dim cboFeeder As ComboBox
                        cboFeeder = CType(Me.Controls("cbofeeder" & t & s), ComboBox)
                        If cboFeeder.SelectedItem = TheResName Then
                            term = term + 1
                        End If
                    Next
                Next
                If term < 1 Then
                    MsgBox("Please indicate which reservoir receives water from " & TheResName)
                    Exit Sub
                End If

            Next

            ' A feeder must appear among the entries before r. Together with the check above, this
            ' lets entries be simulated in list order with each feeder done before its receiver.
            Dim FeederFound As Boolean = False
            ' error trap to assure that any reservoir that is a feeder reservoir for
            ' another reservoir must be entered into the model first
            For r As Integer = 2 To ressys
                For t As Integer = 1 To 3
                    Dim cboFeeder As ComboBox
                    cboFeeder = CType(Me.Controls("cboFeeder" & t & r), ComboBox)
                    If cboFeeder.SelectedItem = "None" Then

                    ElseIf cboFeeder.SelectedItem = Nothing Then

                    Else
                        Dim FeedName As String = cboFeeder.SelectedItem
                        FeederFound = False
                        For s As Integer = 1 To r - 1
                            Dim cboResName As ComboBox
                            cboResName = CType(Me.Controls("cboResName" & s), ComboBox)
                            If cboResName.SelectedItem = FeedName Then
                                FeederFound = True
                            End If

                        Next
                        If Not FeederFound Then
                            MsgBox(cboFeeder.SelectedItem & " must be entered into the system before it is listed as a feeder reservoir.  Please check entries and try again.")
                            Exit Sub
                        End If


                    End If

                Next
            Next

            ' dimension arrays to hold selected user input data
            Dim PUF(30, 12) As Double ' peak usage factors
            ' Arrays sized 20 limit the system to 20 entries. Daily arrays must hold days 0 to
            ' 16070.
            Dim OtherWD(30, 12) As Double ' other user water demand
            Dim ReleaseRate(30, 12) As Double ' user specified release rate
            Dim ResGraph(20) As String ' name of reservoir to be plotted
            Dim Avail_Storage_Exists(20) As Boolean ' initially set to false
            Dim ReservoirLinwith(20) As String ' indicates how the reservoirs are connected
            Dim pump_capacity(20) As Double ' infrastructure capacity of pump in mgd
            Dim Feeder1(20) As Integer
            Dim Feeder2(20) As Integer
            Dim Feeder3(20) As Integer
            Dim ResFirmYield(20) As Double ' firm yield of each reservoir
            Dim AvailStorage(20000) As Double ' storage in the reservoir at the end of each day
            Dim OutflowVolume(20000) As Double ' uncontrolled spill from the reservoir
            Dim Streamflow(16072) As Double
            Dim DRAIN_SUM(22000) As Double ' inflow from feeder reservoirs
            Dim DRAIN(100, 22000) As Double ' drainage from upstream reservoir in the series, by entry number

            ' Each entry has 100 progress units. Every step size adds 10, and widening the search
            ' window subtracts 10.
            ProgressBar1.Maximum = ressys * 100
            ProgressBar1.Minimum = 0
            ProgressBar1.Visible = True
            ProgressBar1.Value = 0
            Application.DoEvents()

            ' Daily output of each entry is kept here by entry position until the export after the
            ' last entry.
            Dim SimAvailStorage(100, 16071) As Double
            Dim ResNames(100) As String
            Dim SimDrainage(100, 16071) As Double
            Dim SimFloodStorage(100, 16071) As Double

            Dim resid As Integer
            Dim usable_capacity As Double
            Dim max_reservoir_volume As Double
            Dim resvolume As Double
            Dim GroundWaterAvailable As Boolean
            Dim transmissivity As Double
            Dim s_coefficient As Double
            Dim width_of_aquifer As Double
            Dim alpha As Double
            Dim watershedarea As Double
            Dim FailDays As Integer
            Dim FailCount As Integer
            Dim PctStorageLevel As Double
            Dim PctStorageLevel1 As Double
            Dim PctStorageLevel2 As Double
            Dim PctReduction As Double
            Dim PctReduction1 As Double
            Dim PctReduction2 As Double

            ' get peak usage factors, other user demands, and any releases into each variable
            For r As Integer = 1 To ressys
                ProgressBar1.Value = (r - 1) * 100
                CBOI = CType(Me.Controls("cboResName" & r), ComboBox)
                ResGraph(r) = CBOI.SelectedItem
                ToolStripStatusLabel1.Text = "Calculating firm yield for " & ResGraph(r)
                Application.DoEvents()

                ' find out how reservoir r is connected to the rest of the system
                Dim ReservoirLinkedWith As ListBox
                ReservoirLinkedWith = CType(Me.Controls("lstHowConnected" & r), ListBox)
                ReservoirLinwith(r) = ReservoirLinkedWith.SelectedItem
                ' find out which reservoirs feed reservoir r
                Dim FeedBox1 As ComboBox
                FeedBox1 = CType(Me.Controls("cboFeeder1" & r), ComboBox)
                If FeedBox1.SelectedItem = "None" Then
                    ' Nothing stored into an Integer gives 0, so a missing feeder reads row
                    ' DRAIN(0, ·), which is zeroed before the sums are taken.
                    Feeder1(r) = Nothing
                ElseIf FeedBox1.SelectedItem Is Nothing Then
                    Feeder1(r) = Nothing
                Else
                    ' The feeder's entry number, under which it stored its drainage. The checks
                    ' above put every feeder in an earlier entry.
                    Feeder1(r) = Array.IndexOf(ResGraph, FeedBox1.Text)
                End If
                Dim FeedBox2 As ComboBox
                FeedBox2 = CType(Me.Controls("cboFeeder2" & r), ComboBox)
                If FeedBox2.SelectedItem = "None" Then
                    Feeder2(r) = Nothing
                ElseIf FeedBox2.SelectedItem Is Nothing Then
                    Feeder2(r) = Nothing
                Else
                    Feeder2(r) = Array.IndexOf(ResGraph, FeedBox2.Text)
                End If

                Dim FeedBox3 As ComboBox
                FeedBox3 = CType(Me.Controls("cboFeeder3" & r), ComboBox)
                If FeedBox3.SelectedItem = "None" Then
                    Feeder3(r) = Nothing
                ElseIf FeedBox3.SelectedItem Is Nothing Then
                    Feeder3(r) = Nothing
                Else
                    Feeder3(r) = Array.IndexOf(ResGraph, FeedBox3.Text)
                End If
                Dim PumpCap As TextBox
                PumpCap = CType(Me.Controls("txtPumpCap" & r), TextBox)
                If PumpCap.Text = "" Then
                    PumpCap.Text = 1000000
                End If
                ' Example: 700 gpm × 1440 / 1000000 = 1.008 Mgal/d. The blank default of 1000000
                ' gpm becomes 1440 Mgal/d.
                pump_capacity(r) = Convert.ToDouble(PumpCap.Text) * 24# * 60# / 1000000 ' convert from gallons per minute to million gallons per day

                ' get reservoir ID and information
                TblMainReservoirTableTableAdapter.FillByResName(Me.FY3DataDataSet.tblMainReservoirTable, ResGraph(r))
                Dim Reservoirdt As DataTable = Me.FY3DataDataSet.tblMainReservoirTable
                Try
                    ' Rows(0) throws if the name is not found. A missing or null field fails its
                    ' conversion, and the Catch reports it and stops.
                    resid = CInt(Reservoirdt.Rows(0).Item("Reservoir_ID"))
                    usable_capacity = CDbl(Reservoirdt.Rows(0).Item("UsableReservoirCapacity"))
                    GroundWaterAvailable = CBool(Reservoirdt.Rows(0).Item("HasGroundWater"))
                    transmissivity = CDbl(Reservoirdt.Rows(0).Item("Transmissivity"))
                    s_coefficient = CDbl(Reservoirdt.Rows(0).Item("StorageCoefficient"))
                    width_of_aquifer = CDbl(Reservoirdt.Rows(0).Item("WidthOfAquifer"))
                    ' Example: T = 1000, W = 500, S = 0.1 gives π²·1000 / (4·250000·0.1) ≈ 0.0987.
                    ' A zero width or storage coefficient gives Infinity or NaN in Double
                    ' arithmetic, not an exception, so the Catch does not stop on it.
                    alpha = Math.PI ^ 2 * transmissivity / (4 * width_of_aquifer ^ 2 * s_coefficient)
                    watershedarea = CDbl(Reservoirdt.Rows(0).Item("WatershedArea"))
                Catch
                    MessageBox.Show("Error processing " & ResGraph(r) & ". Please check all input data.")
                    Exit Sub
                End Try


                ' get other water use data
                Dim Pufs(12) As Double
                Dim OtherWds(12) As Double
                Dim Releases(12) As Double
                TblWaterUseTableAdapter.FillByResID(Me.FY3DataDataSet.tblWaterUse, resid)
                Reservoirdt = Me.FY3DataDataSet.tblWaterUse
                ' Water-use rows must number at least 12 and be ordered January first, since row m
                ' − 1 is read as month m.
                For m As Integer = 1 To 12
                    Pufs(m) = CDbl(Reservoirdt.Rows(m - 1).Item("PeakUsageFactor"))
                    OtherWds(m) = CDbl(Reservoirdt.Rows(m - 1).Item("OtherWd_Mgal"))
                    Releases(m) = CDbl(Reservoirdt.Rows(m - 1).Item("Release_Mgal"))
                    OtherWD(r, m) = OtherWds(m)
                Next


                For m As Integer = 1 To 12
                    Try
                        ' "No" keeps the database values; "Yes" takes overrides from text boxes
                        ' named by month and entry position, not by reservoir ID. Any other text
                        ' also keeps the database values.
                        If txtReleasesChanged.Text = "No" Then

                        ElseIf txtReleasesChanged.Text = "Yes" Then
                            Dim RRBox As Control
                            RRBox = frmSystemReleases.Controls("txtRR" & m & "_" & r)
                            Releases(m) = CDbl(RRBox.Text)
                        End If
                        ReleaseRate(r, m) = Releases(m)
                    Catch
                        MessageBox.Show("Error processing controlled releases.  Please make sure each month has a release value.")
                        Exit Sub
                    End Try
                Next
                For m As Integer = 1 To 12
                    Try
                        If txtPUFchanged.Text = "No" Then

                        ElseIf txtPUFchanged.Text = "Yes" Then
                            Dim PUFBox As Control
                            PUFBox = frmSystemPUFs.Controls("txtPUF" & m & "_" & r)
                            Pufs(m) = CDbl(PUFBox.Text)
                        End If
                        PUF(r, m) = Pufs(m)
                    Catch
                        MessageBox.Show("Error processing peak usage factors.  Please make sure there are peak usage factors entered for each month.")
                        Exit Sub
                    End Try
                Next

                ' get demand management scenario information
                PctStorageLevel = CDbl(txtPctStorage.Text) / 100
                PctReduction = CDbl(txtPctReduction.Text) / 100
                PctStorageLevel1 = CDbl(txtPctStorage1.Text) / 100
                PctReduction1 = CDbl(txtPctReduction1.Text) / 100
                PctStorageLevel2 = CDbl(txtPctStorage2.Text) / 100
                PctReduction2 = CDbl(txtPctReduction2.Text) / 100

                ' CInt rounds a fractional entry to the nearest even integer on a tie, so 2.5
                ' gives 2.
                FailDays = CInt(txtFailDays.Text)

                ' read climate data from database into arrays
                Dim SimPrecip(16072) As Double
                Dim SimEvap(16072) As Double
                Dim SimDate(16072) As String
                Dim PrecipMinusEvap(16072) As Double
                Dim DailyPUF(16072) As Double
                Dim OtherWD_Mgd(16072) As Double
                Dim ControlledRelease_Mgd(16072) As Double
                TblDailyClimateTableAdapter.FillByResID(Me.FY3DataDataSet.tblDailyClimate, resid)
                Dim Climatedt As DataTable = Me.FY3DataDataSet.tblDailyClimate
                Try
                    ' Exactly 16071 dated rows are read in table order. Each row's month, parsed
                    ' with CDate under the current culture, selects that month's usage factor,
                    ' other use and release.
                    For m As Integer = 0 To 16070
                        SimDate(m) = CStr(Climatedt.Rows(m).Item("Date"))
                        SimPrecip(m) = CDbl(Climatedt.Rows(m).Item("precip") * 1.5782828283E-07)
                        SimEvap(m) = CDbl(Climatedt.Rows(m).Item("evap") * 1.5782828283E-07)
                        PrecipMinusEvap(m) = SimPrecip(m) - SimEvap(m)
                        DailyPUF(m) = Pufs(Month(CDate(SimDate(m))))
                        OtherWD_Mgd(m) = CDbl(OtherWds(Month(CDate(SimDate(m)))) / daysinmonth(Month(CDate(SimDate(m)))))
                        ControlledRelease_Mgd(m) = Releases(Month(CDate(SimDate(m))))
                    Next
                Catch
                    MessageBox.Show("Error processing precipitation and climate data for " & ResGraph(r) & ".  Daily data must containt values from 10/1/1990 to 9/30/2004." & vbCrLf & "To fix this problem, delete the reservoir from the database and add it again with a full climate record.")
                    Exit Sub
                End Try

                ' get bathymetry data from database
                Dim area_SqMi(110) As Double
                Dim elevation(110) As Double
                Dim volume(110) As Double
                Dim ContactLength(110) As Double
                ' Storage below resvolume is the inactive pool and cannot be withdrawn. Example:
                ' maximum 500 and usable 400 give resvolume 100.
                max_reservoir_volume = CDbl(TblBathyHpsoInterpTableAdapter.GetMaxVolume(resid))
                resvolume = max_reservoir_volume - usable_capacity
                Dim numpoints As Integer = CInt(TblBathyHpsoInterpTableAdapter.CountRowsbyResID(resid))
                TblBathyHpsoInterpTableAdapter.FillByResID(Me.FY3DataDataSet.tblBathyHpsoInterp, resid)
                Dim Areadt As DataTable = Me.FY3DataDataSet.tblBathyHpsoInterp

                Try
                    For n As Integer = 0 To numpoints - 1
                        elevation(n) = CDbl(Areadt.Rows(n).Item("Elevation_ft"))
                        volume(n) = CDbl(Areadt.Rows(n).Item("Volume_Mgal"))
                        area_SqMi(n) = CDbl(Areadt.Rows(n).Item("area_sqmi"))
                        ContactLength(n) = CDbl(Areadt.Rows(n).Item("LInContact_ft"))
                    Next n
                Catch
                    MessageBox.Show("Error processing bathymetry data for " & ResGraph(r) & ".  To fix this problem, delete the reservoir from the database and add it again with the appropriate bathymetry data.")
                    Exit Sub
                End Try

                ' get streamflow data from database
                TblDailyStreamflowTableAdapter.FillByResID(Me.FY3DataDataSet.tblDailyStreamflow, resid)
                Reservoirdt = Me.FY3DataDataSet.tblDailyStreamflow
                Try
                    For n As Integer = 0 To 16070
                        ' DRAIN_SUM reads drainage rows that earlier entries stored after their
                        ' final run. Every feeder must therefore be simulated before this entry,
                        ' which the feeder-order checks enforce. Streamflow is divided by the
                        ' database watershed area here, before that area is enlarged further down.
                        ' DRAIN(0, n) is cleared first because a missing feeder has entry 0.
                        Streamflow(n) = CDbl(Reservoirdt.Rows(n).Item("Streamflow") * 5.869646882043577E-07 / watershedarea)
                        DRAIN(0, n) = 0
                        DRAIN_SUM(n) = DRAIN(Feeder1(r), n) + DRAIN(Feeder2(r), n) + DRAIN(Feeder3(r), n)
                    Next n
                Catch
                    MessageBox.Show("Error processing streamflow data for " & ResGraph(r) & ".  Reservoir must have daily streamflow from 10/1/1960 to 9/1/2004. " & vbCrLf & "To fix this problem, delete the reservoir from the database and add it again with a full streamflow record.")
                    Exit Sub
                End Try

                ProgressBar1.Value += 10

                ' now that inflow, climate and bathymetry are known, perform daily calculations
                Dim SeepageFlow(20000) As Double
                Dim SeepageTotal(20000) As Double
                Dim LakeArea(20000) As Double
                Dim LandArea(20000) As Double
                Dim LWTDep(20000) As Double
                Dim WaterInReach(20000) As Double
                Dim PumpX(20000) As Double
                Dim UncontrolledSpill(20000) As Double
                Dim LakeElevation(20000) As Double
                Dim PumpedToReservoir(20000) As Double
                Dim DayFailed(20000) As Double
                Dim LevelChange(20000) As Double

                ' Step sizes for the yield search. Multiplier(1) is used only when the window is
                ' widened after the first step size. Multiplier(9) = 0 is used only by the final
                ' step adjustment on the last pass.
                Dim Multiplier(9) As Double
                Multiplier(1) = 5
                Multiplier(2) = 1
                Multiplier(3) = 0.5
                Multiplier(4) = 0.1
                Multiplier(5) = 0.05
                Multiplier(6) = 0.01
                Multiplier(7) = 0.005
                Multiplier(8) = 0.001
                Multiplier(9) = 0

                ' YieldTop is the top of the current search window and the first value
                ' tried. BestYield is the highest value that has passed so far. It starts at
                ' 0, so 0 is the floor of the search.
                Dim YieldTop As Double = 5.0
                Dim TrialYield As Double = YieldTop
                Dim BestYield As Double = 0
                ' adjust drainage area input from the streamflow data to include the whole local drainage area affecting the reservoir
                watershedarea = watershedarea + area_SqMi(numpoints - 1)

                Dim pulse As Integer
                Dim LWTVolume, FlowTrans, TRout, taylor, theiswelly, theiswellyplus1 As Double
                Dim pp, LastLWTQ, TH, TW, SeepageVolume, LWTAveDepth, LWTQ, StartElevation As Double
                Dim i3 As Integer

                ' StepIndex runs over step sizes 1, 0.5, 0.1, 0.05, 0.01, 0.005 and 0.001. The widening
                ' step can restart it at 2 any number of times.
                For StepIndex As Integer = 2 To 8 ' look three decimal places

                    Dim Sustained As Boolean = False

                    ' Sustained = True marks a trial yield that was sustained within the allowed
                    ' failure days; False marks one that exceeded them. The loop lowers TrialYield
                    ' after each failing run. It ends on the first run that passes, or when the
                    ' value reaches the last passing one.
                    Do Until Sustained = True

                        For m As Integer = 0 To 16070
                            ' starting storage for day m
                            If m = 0 Then
                                ' Every trial run, and the final run, starts with the reservoir
                                ' full on day 0.
                                LWTVolume = max_reservoir_volume
                            Else
                                LWTVolume = AvailStorage(m - 1)
                            End If

                            ' The time step is one day. Every multiplication and division by pulse
                            ' leaves values unchanged.
                            pulse = 1

                            ' total seepage flow
                            Dim EB As Double = 0

                            If GroundWaterAvailable = True Then

                                If m = 0 Then

                                    SeepageFlow(m) = 0
                                Else

                                    ' sum the aquifer response to earlier changes in lake level
                                    Dim mcount As Integer
                                    For mcount = m - 1 To 0 Step -1
                                        ' Only days within 2.5·W²·S/T of the current day are
                                        ' summed. Example: W = 500, S = 0.1 and T = 1000 give
                                        ' 62.5, so at most the 62 most recent days count. With T =
                                        ' 0 the limit is infinite in Double arithmetic, so every
                                        ' earlier day is summed.
                                        If m - mcount > (2.5 * width_of_aquifer ^ 2 * s_coefficient / transmissivity) Then
                                            Exit For
                                        End If

                                        Dim AlphaT As Double = alpha * (m - mcount)
                                        taylor = CalcTaylor(AlphaT)
                                        theiswelly = 0.8105694691387022 * taylor
                                        Dim AlphaTplus1 As Double = alpha * (m - mcount + 1)
                                        taylor = CalcTaylor(AlphaTplus1)
                                        theiswellyplus1 = 0.8105694691387022 * taylor
                                        ' LevelChange(mcount) holds the change in lake elevation on
                                        ' day mcount, stored once that day's storage was settled.
                                        ' Each past change is weighted by the difference in
                                        ' aquifer response between its age and its age plus one
                                        ' day.
                                        Dim EBstep As Double = -LevelChange(mcount) * width_of_aquifer * s_coefficient * (theiswelly - theiswellyplus1)
                                        EB = EB + EBstep
                                    Next mcount

                                    TRout = Interp(volume, ContactLength, numpoints, LWTVolume)
                                    SeepageFlow(m) = EB * pulse * TRout * 7.481 / 1000000
                                End If

                            Else
                                SeepageFlow(m) = 0
                            End If

                            ' lake surface area and the land area draining to the lake
                            LakeArea(m) = Interp(volume, area_SqMi, numpoints, LWTVolume)
                            LandArea(m) = watershedarea - LakeArea(m)
                            ' precipitation minus evaporation on the lake surface, in Mgal
                            LWTDep(m) = PrecipMinusEvap(m) * LakeArea(m) * 1101117.147743

                            ' inflow from the land area of the watershed, in Mgal
                            WaterInReach(m) = Streamflow(m) * LandArea(m) * 1101117.14743

                            ' withdrawal at the trial safety level
                            PumpX(m) = TrialYield * DailyPUF(m)
                            If ReservoirLinwith(r) = "By Pump" Then
                                If PumpX(m) > pump_capacity(r) Then
                                    PumpX(m) = pump_capacity(r)
                                End If
                            End If
                            ' Restrictions use the previous day's storage above the inactive pool,
                            ' so day 0 has none. They apply in June to September only. The lowest
                            ' threshold is tested first, so the deepest reduction wins. Example:
                            ' usable 400, levels 50/30/10 %, reductions 10/20/30 %, storage above
                            ' pool 100 (25 %): 100 is not below 40 but is below 120, so the 20 %
                            ' cut turns 4.8 into 3.84.
                            If m > 0 Then
                                If Month(CDate(SimDate(m))) < 10 And Month(CDate(SimDate(m))) > 5 Then
                                    ' in months 6 - 9 when water use is higher, implement demand management scenarios
                                    If AvailStorage(m - 1) - resvolume < PctStorageLevel2 * usable_capacity Then
                                        PumpX(m) = PumpX(m) - PumpX(m) * PctReduction2
                                    ElseIf AvailStorage(m - 1) - resvolume < PctStorageLevel1 * usable_capacity Then
                                        PumpX(m) = PumpX(m) - PumpX(m) * PctReduction1
                                    ElseIf AvailStorage(m - 1) - resvolume < PctStorageLevel * usable_capacity Then
                                        PumpX(m) = PumpX(m) - PumpX(m) * PctReduction
                                    End If
                                End If
                            End If

                            ' water in the reservoir is the starting storage plus direct precipitation minus
                            ' evaporation, inflow from the local drainage area, seepage and inflow from
                            ' feeder reservoirs, minus other water use and controlled releases
                            FlowTrans = LWTDep(m) + WaterInReach(m) + LWTVolume - OtherWD_Mgd(m) - ControlledRelease_Mgd(m) + SeepageFlow(m) + DRAIN_SUM(m)

                            ' withdraw only water stored above the inactive pool
                            If FlowTrans < resvolume Then
                                PumpedToReservoir(m) = 0
                            ElseIf FlowTrans - PumpX(m) < resvolume Then
                                PumpedToReservoir(m) = FlowTrans - resvolume
                            Else
                                PumpedToReservoir(m) = PumpX(m)
                            End If
                            FlowTrans = FlowTrans - PumpedToReservoir(m)

                            ' seepage between the lake and the aquifer is based on a Taylor series
                            ' approximation of the Theis well function
                            If GroundWaterAvailable = True Then

                                ' pulse is 1, so this is the aquifer response over a single day,
                                ' computed once for the whole iteration.
                                pp = alpha * pulse
                                taylor = CalcTaylor(pp)
                                theiswelly = 1 - 0.8105694691387022 * taylor
                                StartElevation = Interp(volume, elevation, numpoints, LWTVolume)
                                If FlowTrans <= 0 Then
                                    TW = Interp(volume, elevation, numpoints, 0)
                                ElseIf FlowTrans > max_reservoir_volume Then
                                    TW = Interp(volume, elevation, numpoints, max_reservoir_volume)
                                Else
                                    TW = Interp(volume, elevation, numpoints, FlowTrans)
                                End If
                                LWTAveDepth = (TW - StartElevation) / pulse
                                SeepageVolume = 0
                                LastLWTQ = 0
                                TH = FlowTrans
                                i3 = 0
                                LWTQ = LWTAveDepth
                                ' iterate on the lake level until the seepage and the level agree
                                Do Until Math.Abs(LWTAveDepth - LastLWTQ) < 0.001
                                    i3 = i3 + 1
                                    If i3 < 1000 Then
                                        Dim ACPUL As Double = -LWTQ * width_of_aquifer * s_coefficient * theiswelly
                                        Dim th3 As Double = Interp(elevation, ContactLength, numpoints, TW)
                                        SeepageVolume = th3 * ACPUL * pulse * 7.481 / 1000000

                                        ' seepage into the lake first makes up any shortfall in withdrawals
                                        If SeepageVolume > 0 Then
                                            If PumpedToReservoir(m) < PumpX(m) Then
                                                If SeepageVolume < PumpX(m) - PumpedToReservoir(m) Then
                                                    PumpedToReservoir(m) = PumpedToReservoir(m) + SeepageVolume
                                                    TH = FlowTrans
                                                Else
                                                    Dim diff1 As Double = PumpX(m) - PumpedToReservoir(m)
                                                    PumpedToReservoir(m) = PumpX(m)
                                                    TH = FlowTrans + diff1
                                                End If
                                            Else
                                                TH = FlowTrans + SeepageVolume
                                            End If
                                        Else
                                            TH = FlowTrans + SeepageVolume
                                        End If

                                        ' Clamping applies only to the elevation lookup. TH itself
                                        ' is classified below, so water above full storage is
                                        ' still counted as spill.
                                        If TH < 0 Then
                                            TW = Interp(volume, elevation, numpoints, 0)
                                        ElseIf TH > max_reservoir_volume Then
                                            TW = Interp(volume, elevation, numpoints, max_reservoir_volume)
                                        Else
                                            TW = Interp(volume, elevation, numpoints, TH)
                                        End If
                                        LastLWTQ = LWTQ
                                        LWTAveDepth = (TW - StartElevation) / pulse
                                        LWTQ = LWTAveDepth
                                    Else
                                        MsgBox("Solution did not converge. ")
                                        Exit Sub
                                    End If
                                Loop

                                SeepageTotal(m) = SeepageVolume
                                ' A day counts toward FailCount if storage ends at or below the
                                ' inactive pool or the full withdrawal was not met. The trial
                                ' fails as soon as the count exceeds FailDays.
                                If TH > max_reservoir_volume Then
                                    ' reservoir is full
                                    ' volume above the spillway
                                    OutflowVolume(m) = TH - max_reservoir_volume
                                    ' volume in the reservoir
                                    AvailStorage(m) = max_reservoir_volume
                                    DayFailed(m) = 0
                                    Sustained = True
                                ElseIf TH <= 0 Then
                                    ' reservoir is empty
                                    OutflowVolume(m) = 0
                                    AvailStorage(m) = 0
                                    DayFailed(m) = 1
                                    FailCount = FailCount + 1
                                    If FailCount > FailDays Then
                                        ' exceeded maximum number of allowed failure days
                                        Sustained = False
                                        Exit For
                                    End If
                                ElseIf TH <= resvolume Then
                                    ' reservoir is in the inactive pool
                                    OutflowVolume(m) = 0
                                    AvailStorage(m) = TH
                                    DayFailed(m) = 1
                                    FailCount = FailCount + 1
                                    If FailCount > FailDays Then
                                        Sustained = False
                                        Exit For
                                    End If
                                ElseIf PumpedToReservoir(m) < PumpX(m) Then
                                    ' withdrawal could not be met in full
                                    OutflowVolume(m) = 0
                                    AvailStorage(m) = TH
                                    DayFailed(m) = 1
                                    FailCount = FailCount + 1
                                    If FailCount > FailDays Then
                                        Sustained = False
                                        Exit For
                                    End If
                                Else
                                    ' reservoir is in the water supply pool
                                    OutflowVolume(m) = 0
                                    AvailStorage(m) = TH
                                    DayFailed(m) = 0
                                    Sustained = True
                                End If

                                ' change in lake level during the day
                                LakeElevation(m) = Interp(volume, elevation, numpoints, AvailStorage(m))
                                ' Stores the day's elevation change, which the seepage history sum
                                ' reads on later days.
                                LevelChange(m) = LakeElevation(m) - Interp(volume, elevation, numpoints, LWTVolume)

                            Else
                                If FlowTrans > max_reservoir_volume Then
                                    ' reservoir is full
                                    ' volume above the spillway
                                    OutflowVolume(m) = FlowTrans - max_reservoir_volume
                                    ' volume in the reservoir
                                    AvailStorage(m) = max_reservoir_volume
                                    DayFailed(m) = 0
                                    Sustained = True
                                ElseIf FlowTrans <= 0 Then
                                    ' reservoir is empty
                                    OutflowVolume(m) = 0
                                    AvailStorage(m) = 0
                                    DayFailed(m) = 1
                                    ' Only the last entry may use failure days when storage
                                    ' reaches zero. Any earlier entry reaching zero fails the
                                    ' trial at once, whatever FailDays is.
                                    If r = ressys Then
                                        FailCount = FailCount + 1
                                        If FailCount > FailDays Then
                                            ' exceeded maximum number of allowed failure days
                                            Sustained = False
                                            Exit For
                                        End If
                                    Else
                                        ' feeder reservoirs may not go dry
                                        Sustained = False
                                        Exit For
                                    End If
                                ElseIf FlowTrans < resvolume Then
                                    ' reservoir is in the inactive pool
                                    OutflowVolume(m) = 0
                                    AvailStorage(m) = FlowTrans
                                    DayFailed(m) = 1
                                    FailCount = FailCount + 1
                                    If FailCount > FailDays Then
                                        ' exceeded maximum number of allowed failure days
                                        Sustained = False
                                        Exit For
                                    End If
                                ElseIf PumpedToReservoir(m) < PumpX(m) Then
                                    ' withdrawal could not be met in full
                                    OutflowVolume(m) = 0
                                    AvailStorage(m) = FlowTrans
                                    DayFailed(m) = 1
                                    FailCount = FailCount + 1
                                    If FailCount > FailDays Then
                                        ' exceeded maximum number of allowed failure days
                                        Sustained = False
                                        Exit For
                                    End If
                                Else
                                    ' reservoir is in the water supply pool
                                    OutflowVolume(m) = 0
                                    ' storage in the reservoir
                                    AvailStorage(m) = FlowTrans
                                    DayFailed(m) = 0
                                    Sustained = True
                                End If
                            End If

                        Next
                        ' FailCount totals failure days over a whole run, not consecutive days. It
                        ' must return to zero before the next trial, and before the next entry,
                        ' which uses the same variable.
                        FailCount = 0
                        ' the trial safety level is sustainable - keep it
                        If Sustained = True Then
                            BestYield = TrialYield
                            If TrialYield >= YieldTop Then
                                Exit Do
                            End If
                        End If
                        ' otherwise lower the safety level by one step
                        If Sustained = False Then
                            TrialYield = TrialYield - Multiplier(StepIndex)
                            TrialYield = Math.Round(TrialYield, 3)
                        End If
                        ' A value already known to pass is never retested from below. This also
                        ' guarantees that the stepping-down loop ends.
                        If TrialYield <= BestYield Then
                            TrialYield = BestYield
                            Sustained = True
                        End If

                    Loop

                    ' After the first step size, a pass at or above the window top means the yield
                    ' may be higher still. StepIndex drops to 1 so that Next brings it back to 2, the
                    ' window top moves up by 5 − 1 = 4, and the step below adds the same 4 to
                    ' TrialYield. Example: 5 passes, so 9 is tried with step 1; if 9 passes, 13 is
                    ' tried, and so on. The −10 on the progress bar cancels the +10 that follows,
                    ' so the bar stays within this entry's share.
                    If Sustained = True Then
                        If StepIndex = 2 Then
                            If TrialYield >= YieldTop Then
                                StepIndex = StepIndex - 1
                                YieldTop = TrialYield + Multiplier(StepIndex) - Multiplier(StepIndex + 1)
                                ProgressBar1.Value -= 10
                            End If
                        End If
                    End If
                    ' If every day's withdrawal in the last run reached the pump capacity, the
                    ' yield is set to that capacity and the search for this entry stops. Without
                    ' this check, widening could repeat for a pump-capped entry.
                    Dim surpluscount As Integer = 0
                    For m As Integer = 0 To 16070
                        If PumpX(m) >= pump_capacity(r) Then

                            surpluscount = surpluscount + 1

                        End If
                    Next
                    If surpluscount = 16071 Then
                        BestYield = pump_capacity(r)
                        Exit For
                    End If
                    ' Moves to just under the last failing value for the next, finer step.
                    ' Example: 8 failed and 7 passed at step 1, so 7 + 1 − 0.5 = 7.5 is tried with
                    ' step 0.5. If 7.5 fails, TrialYield falls back to 7, and then 7 + 0.5 − 0.1 = 7.4
                    ' is tried with step 0.1, and so on down to step 0.001. Rounding keeps TrialYield
                    ' on a three-decimal grid as the step sizes are added and subtracted.
                    TrialYield = TrialYield + Multiplier(StepIndex) - Multiplier(StepIndex + 1)
                    TrialYield = Math.Round(TrialYield, 3)
                    ProgressBar1.Value += 10

                Next


                ResFirmYield(r) = BestYield
                TrialYield = BestYield
                ' simulate the reservoir once more at its firm yield
                For m As Integer = 0 To 16070

                    ' starting storage for day m
                    If m = 0 Then
                        LWTVolume = max_reservoir_volume
                    Else
                        LWTVolume = AvailStorage(m - 1)
                    End If

                    pulse = 1

                    ' total seepage flow
                    Dim EB As Double = 0

                    If GroundWaterAvailable = True Then

                        If m = 0 Then

                            SeepageFlow(m) = 0
                        Else
                            ' sum the aquifer response to earlier changes in lake level
                            Dim mcount As Integer
                            For mcount = m - 1 To 0 Step -1
                                If m - mcount > (2.5 * width_of_aquifer ^ 2 * s_coefficient / transmissivity) Then
                                    Exit For
                                End If

                                Dim AlphaT As Double = alpha * (m - mcount)
                                taylor = CalcTaylor(AlphaT)
                                theiswelly = 0.8105694691387022 * taylor
                                Dim AlphaTplus1 As Double = alpha * (m - mcount + 1)
                                taylor = CalcTaylor(AlphaTplus1)
                                theiswellyplus1 = 0.8105694691387022 * taylor
                                Dim EBstep As Double = -LevelChange(mcount) * width_of_aquifer * s_coefficient * (theiswelly - theiswellyplus1)
                                EB = EB + EBstep
                            Next mcount

                            TRout = Interp(volume, ContactLength, numpoints, LWTVolume)
                            SeepageFlow(m) = EB * pulse * TRout * 7.481 / 1000000
                        End If

                    Else
                        SeepageFlow(m) = 0
                    End If

                    ' lake surface area and the land area draining to the lake
                    LakeArea(m) = Interp(volume, area_SqMi, numpoints, LWTVolume)
                    LandArea(m) = watershedarea - LakeArea(m)
                    ' precipitation minus evaporation on the lake surface, in Mgal
                    LWTDep(m) = PrecipMinusEvap(m) * LakeArea(m) * 1101117.147743

                    ' inflow from the land area of the watershed, in Mgal
                    WaterInReach(m) = Streamflow(m) * LandArea(m) * 1101117.14743

                    ' withdrawal at the firm yield
                    PumpX(m) = TrialYield * DailyPUF(m)
                    If ReservoirLinwith(r) = "By Pump" Then
                        If PumpX(m) > pump_capacity(r) Then
                            PumpX(m) = pump_capacity(r)
                        End If
                    End If
                    If m > 0 Then
                        If Month(CDate(SimDate(m))) < 10 And Month(CDate(SimDate(m))) > 5 Then
                            ' in months 6 - 9 when water use is higher, implement demand management scenarios
                            If AvailStorage(m - 1) - resvolume < PctStorageLevel2 * usable_capacity Then
                                PumpX(m) = PumpX(m) - PumpX(m) * PctReduction2
                            ElseIf AvailStorage(m - 1) - resvolume < PctStorageLevel1 * usable_capacity Then
                                PumpX(m) = PumpX(m) - PumpX(m) * PctReduction1
                            ElseIf AvailStorage(m - 1) - resvolume < PctStorageLevel * usable_capacity Then
                                PumpX(m) = PumpX(m) - PumpX(m) * PctReduction
                            End If
                        End If
                    End If

                    ' water in the reservoir is the starting storage plus direct precipitation minus
                    ' evaporation, inflow from the local drainage area, seepage and inflow from
                    ' feeder reservoirs, minus other water use and controlled releases
                    FlowTrans = LWTDep(m) + WaterInReach(m) + LWTVolume - OtherWD_Mgd(m) - ControlledRelease_Mgd(m) + SeepageFlow(m) + DRAIN_SUM(m)

                    ' withdraw only water stored above the inactive pool
                    If FlowTrans < resvolume Then
                        PumpedToReservoir(m) = 0
                    ElseIf FlowTrans - PumpX(m) < resvolume Then
                        PumpedToReservoir(m) = FlowTrans - resvolume
                    Else
                        PumpedToReservoir(m) = PumpX(m)
                    End If
                    FlowTrans = FlowTrans - PumpedToReservoir(m)

                    ' seepage between the lake and the aquifer is based on a Taylor series
                    ' approximation of the Theis well function
                    If GroundWaterAvailable = True Then

                        pp = alpha * pulse
                        taylor = CalcTaylor(pp)
                        theiswelly = 1 - 0.8105694691387022 * taylor
                        StartElevation = Interp(volume, elevation, numpoints, LWTVolume)
                        If FlowTrans <= 0 Then
                            TW = Interp(volume, elevation, numpoints, 0)
                        ElseIf FlowTrans > max_reservoir_volume Then
                            TW = Interp(volume, elevation, numpoints, max_reservoir_volume)
                        Else
                            TW = Interp(volume, elevation, numpoints, FlowTrans)
                        End If
                        LWTAveDepth = (TW - StartElevation) / pulse
                        SeepageVolume = 0
                        LastLWTQ = 0
                        TH = FlowTrans
                        i3 = 0
                        LWTQ = LWTAveDepth
                        ' iterate on the lake level until the seepage and the level agree
                        Do Until Math.Abs(LWTAveDepth - LastLWTQ) < 0.001
                            i3 = i3 + 1
                            If i3 < 1000 Then
                                Dim ACPUL As Double = -LWTQ * width_of_aquifer * s_coefficient * theiswelly
                                Dim th3 As Double = Interp(elevation, ContactLength, numpoints, TW)
                                SeepageVolume = th3 * ACPUL * pulse * 7.481 / 1000000

                                ' seepage into the lake first makes up any shortfall in withdrawals
                                If SeepageVolume > 0 Then
                                    If PumpedToReservoir(m) < PumpX(m) Then
                                        If SeepageVolume < PumpX(m) - PumpedToReservoir(m) Then
                                            PumpedToReservoir(m) = PumpedToReservoir(m) + SeepageVolume
                                            TH = FlowTrans
                                        Else
                                            Dim diff1 As Double = PumpX(m) - PumpedToReservoir(m)
                                            PumpedToReservoir(m) = PumpX(m)
                                            TH = FlowTrans + diff1
                                        End If
                                    Else
                                        TH = FlowTrans + SeepageVolume
                                    End If
                                Else
                                    TH = FlowTrans + SeepageVolume
                                End If

                                If TH < 0 Then
                                    TW = Interp(volume, elevation, numpoints, 0)
                                ElseIf TH > max_reservoir_volume Then
                                    TW = Interp(volume, elevation, numpoints, max_reservoir_volume)
                                Else
                                    TW = Interp(volume, elevation, numpoints, TH)
                                End If
                                LastLWTQ = LWTQ
                                LWTAveDepth = (TW - StartElevation) / pulse
                                LWTQ = LWTAveDepth
                            Else
                                MsgBox("Solution did not converge. ")
                                Exit Sub
                            End If
                        Loop

                        SeepageTotal(m) = SeepageVolume
                        If TH > max_reservoir_volume Then
                            ' reservoir is full
                            ' volume above the spillway
                            OutflowVolume(m) = TH - max_reservoir_volume
                            ' volume in the reservoir
                            AvailStorage(m) = max_reservoir_volume
                            DayFailed(m) = 0
                        ElseIf TH <= 0 Then
                            ' reservoir is empty
                            OutflowVolume(m) = 0
                            AvailStorage(m) = 0
                            DayFailed(m) = 1

                        ElseIf TH <= resvolume Then
                            ' reservoir is in the inactive pool
                            OutflowVolume(m) = 0
                            AvailStorage(m) = TH
                            DayFailed(m) = 1

                        ElseIf PumpedToReservoir(m) < PumpX(m) Then
                            ' withdrawal could not be met in full
                            OutflowVolume(m) = 0
                            AvailStorage(m) = TH
                            DayFailed(m) = 1

                        Else
                            ' reservoir is in the water supply pool
                            OutflowVolume(m) = 0
                            AvailStorage(m) = TH
                            DayFailed(m) = 0

                        End If

                        ' change in lake level during the day
                        LakeElevation(m) = Interp(volume, elevation, numpoints, AvailStorage(m))
                        LevelChange(m) = LakeElevation(m) - Interp(volume, elevation, numpoints, LWTVolume)

                    Else
                        If FlowTrans > max_reservoir_volume Then
                            ' reservoir is full
                            ' volume above the spillway
                            OutflowVolume(m) = FlowTrans - max_reservoir_volume
                            ' volume in the reservoir
                            AvailStorage(m) = max_reservoir_volume
                            DayFailed(m) = 0
                        ElseIf FlowTrans <= 0 Then
                            ' reservoir is empty
                            OutflowVolume(m) = 0
                            AvailStorage(m) = 0
                            DayFailed(m) = 1

                        ElseIf FlowTrans <= resvolume Then
                            ' reservoir is in the inactive pool
                            OutflowVolume(m) = 0
                            AvailStorage(m) = FlowTrans
                            DayFailed(m) = 1
                        ElseIf PumpedToReservoir(m) < PumpX(m) Then
                            ' withdrawal could not be met in full
                            OutflowVolume(m) = 0
                            AvailStorage(m) = FlowTrans
                            DayFailed(m) = 1

                        Else
                            ' reservoir is in the water supply pool
                            OutflowVolume(m) = 0
                            ' storage in the reservoir
                            AvailStorage(m) = FlowTrans
                            DayFailed(m) = 0

                        End If
                    End If

                    ' DRAIN is indexed by entry number, so the receiving entry finds it through its
                    ' Feeder entries, whatever the reservoir IDs. By Gravity passes spill,
                    ' withdrawal and controlled release downstream, By Pump
                    ' passes only the withdrawal, and a terminal entry passes nothing. These
                    ' strings must match the list box items exactly.
                    If ReservoirLinwith(r) = "By Gravity" Then
                        ' spills, withdrawals and controlled releases flow to the receiving reservoir
                        DRAIN(r, m) = OutflowVolume(m) + PumpedToReservoir(m) + ControlledRelease_Mgd(m)

                    ElseIf ReservoirLinwith(r) = "By Pump" Then
                        ' withdrawals are pumped to the receiving reservoir
                        DRAIN(r, m) = PumpedToReservoir(m)
                    Else
                        ' reservoir does not feed any other reservoir in the system
                        DRAIN(r, m) = 0
                    End If

                Next

                ' Failure statistics are written only for the last entry and only when failure
                ' days are allowed. Otherwise the boxes keep earlier values, which the summary
                ' file then reports.
                If r = ressys Then
                    ' finished with system calculations - write failure statistics
                    If FailDays > 0 Then
                        Dim TimeStats() As Double = failstats(PumpX, PumpedToReservoir)
                        txtFailPer.Text = Math.Round(TimeStats(1), 2)
                        txtFailDur.Text = Math.Round(TimeStats(2), 2)
                        txtFailMag.Text = Math.Round(TimeStats(3), 2)
                    End If
                End If

                ' keep the daily results of this reservoir for the output file
                ResNames(r) = ResGraph(r)
                For m As Integer = 0 To 16070
                    ' Storage is written relative to the inactive pool, so 0 means no usable
                    ' water. Example: resvolume 100 and storage 80 give −20.
                    SimAvailStorage(r, m) = AvailStorage(m) - resvolume ' storage in the reservoir
                    SimDrainage(r, m) = ControlledRelease_Mgd(m) ' controlled releases from the reservoir
                    SimFloodStorage(r, m) = OutflowVolume(m) ' uncontrolled spill from the reservoir
                Next

                ' if user selects output, write it to a comma delimited file for reading into a spreadsheet
                If chkExport.Checked = True Then
                    ' The export runs only after the last entry, because each row holds columns
                    ' for every entry. PumpedToReservoir then holds the last entry's final run,
                    ' written as the system yield column.
                    If r = ressys Then

                        Dim sf As New SaveFileDialog
                        sf.Filter = "Text (comma delimited)|*.txt"
                        sf.DefaultExt = "txt"
                        sf.Title = "Save Daily Time Series Data File"
                        Dim savefilename As String
                        Dim lineText As String
                        Using sf
                            Dim result As DialogResult = sf.ShowDialog()
                            If result = Windows.Forms.DialogResult.Cancel Then
                                savefilename = Nothing
                            Else
                                savefilename = sf.FileName
                            End If
                        End Using
                        If savefilename Is Nothing Then
                            MessageBox.Show("Daily simulation file export cancelled by user.  No file created.")
                        Else

                            ' An existing file with this name is overwritten.
                            Using outputfile As IO.StreamWriter = IO.File.CreateText(savefilename)

                                ' write header line of output file
                                lineText = "Date"

                                For s As Integer = 1 To ressys
                                    ' Three columns per entry, then one yield column. This order
                                    ' must match the data rows written below.
                                    lineText = lineText & ", Available storage for " & ResNames(s) & " (Mgal), Controlled releases from " & ResNames(s) & "(Mgal), Uncontrolled Spill from " & ResNames(s) & "(Mgal)"
                                Next
                                lineText = lineText & ", System yield (Mgal)"
                                outputfile.WriteLine(lineText)


                                ' write the results
                                For m As Integer = 0 To 16070

                                    lineText = SimDate(m)

                                    For n As Integer = 1 To ressys
                                        lineText = lineText & ", " & SimAvailStorage(n, m) & "," & SimDrainage(n, m) & "," & SimFloodStorage(n, m)
                                        If n = ressys Then
                                            lineText = lineText & "," & PumpedToReservoir(m)
                                        End If
                                    Next
                                    outputfile.WriteLine(lineText)

                                Next
                            End Using
                        End If

                    End If
                End If
                ProgressBar1.Value += 10

            Next

            Dim FirmYieldEstimate As Double = 0
            ProgressBar1.Visible = False
            ToolStripStatusLabel1.Text = "ready"

            ' The system yield is the last entry's yield, which already includes drainage from all
            ' upstream entries.
            FirmYieldEstimate = ResFirmYield(ressys)
            txtSysFY.Text = Math.Round(FirmYieldEstimate, 2)
            Application.DoEvents()

            ' write summary output file if this option was selected
            If chkSummary.Checked = False Then
                Exit Sub
            End If

            Dim sfsum As New SaveFileDialog
            sfsum.Filter = "Text (comma delimited)|*.txt"
            sfsum.DefaultExt = "txt"
            sfsum.Title = "Save Simulation Summary File"
            Dim savesumfile As String
            Using sfsum
                Dim result As DialogResult = sfsum.ShowDialog()
                If result = Windows.Forms.DialogResult.Cancel Then
                    savesumfile = Nothing
                Else
                    savesumfile = sfsum.FileName
                End If
            End Using
            Dim reservoirname(20) As String
            Dim HowConnected(20) As String
            Dim PumpCapacity(20) As Double
            Dim reservoirreceivingwater(20) As String

            ' get reservoir names and how they are connected
            For r As Integer = 1 To ressys
                CBOI = CType(Me.Controls("cboResName" & r), ComboBox)
                reservoirname(r) = CBOI.SelectedItem
                ' find out how this reservoir is connected to the next one
                Dim HowBox As ListBox
                HowBox = CType(Me.Controls("lstHowConnected" & r), ListBox)
                HowConnected(r) = HowBox.SelectedItem
                ' The summary lists the raw pump capacity text in gallons per minute, not the
                ' converted daily value.
                If HowConnected(r) = "By Pump" Then
                    Dim PumpCap As TextBox
                    PumpCap = CType(Me.Controls("txtPumpCap" & r), TextBox)
                    PumpCapacity(r) = CDbl(PumpCap.Text)
                ElseIf HowConnected(r) = "Terminal Reservoir" Then
                    HowConnected(r) = "None"
                    reservoirreceivingwater(r) = "Terminal Reservoir"
                Else
                    PumpCapacity(r) = 0
                End If

            Next r
            ' A name in entry r's feeder box means that reservoir sends water to entry r. The
            ' receiving column is built by inverting the feeder lists.
            For r As Integer = 1 To ressys
                For s As Integer = 1 To 3
                    Dim FeedBox1 As ComboBox
                    FeedBox1 = CType(Me.Controls("cbofeeder" & s & r), ComboBox)
                    If FeedBox1.SelectedItem = "None" Then

                    Else
                        Dim resfeedwhom As String = FeedBox1.SelectedItem
                        Dim thisres As String = reservoirname(r)
                        For t As Integer = 1 To ressys
                            If reservoirname(t) = resfeedwhom Then
                                reservoirreceivingwater(t) = thisres
                            End If
                        Next
                    End If
                Next
            Next

            ' The configuration is gathered before this check, but nothing is written if the
            ' dialog was cancelled.
            If savesumfile Is Nothing Then
                MessageBox.Show("Summary file export cancelled by user.  No file created.")
                Exit Sub
            End If

            ' txtSupplierID must hold an integer, or CInt throws.
            Dim supplier As String = TblPublicWaterSuppliersTableAdapter.ScalarQuerySupplierName(CInt(txtSupplierID.Text))
            Using outputfile As IO.StreamWriter = IO.File.CreateText(savesumfile)
                outputfile.WriteLine("SIMULATION SUMMARY DATA")
                outputfile.WriteLine()
                outputfile.WriteLine("Public water supplier, " & supplier)
                outputfile.WriteLine("Public water supplier ID, " & txtSupplierID.Text)
                outputfile.WriteLine("System Firm Yield (million gallons per day), " & FirmYieldEstimate)
                outputfile.WriteLine()
                outputfile.WriteLine("RESERVOIR SYSTEM CONFIGURATION")
                outputfile.WriteLine("Reservoir name, Receiving reservoir, Water transfer method, pump capacity")
                For r As Integer = 1 To ressys

                    outputfile.WriteLine(reservoirname(r) & "," & reservoirreceivingwater(r) & "," & HowConnected(r) & "," & PumpCapacity(r))
                Next
                outputfile.WriteLine()
                outputfile.WriteLine("RESERVOIR CHARACTERISTICS")
                outputfile.WriteLine()
                outputfile.WriteLine("Reservoir Name, Public Water Supplier Source ID, Watershed Area (sq mi), Reservoir Capacity (million gallons)")
                For r As Integer = 1 To ressys
                    TblMainReservoirTableTableAdapter.FillByResName(Me.FY3DataDataSet.tblMainReservoirTable, ResGraph(r))
                    Dim reservoirdt As DataTable = Me.FY3DataDataSet.tblMainReservoirTable
                    Dim RR As String = CStr(reservoirdt.Rows(0).Item("reservoirname"))
                    Dim fullpws As String
                    ' A missing or null FullPWSID becomes a blank, so the column count of the row
                    ' stays the same.
                    Try
                        fullpws = CStr(reservoirdt.Rows(0).Item("FullPWSID"))
                    Catch
                        fullpws = " "
                    End Try

                    Dim wa As Double = CDbl(reservoirdt.Rows(0).Item("WatershedArea"))
                    Dim uc As Double = CDbl(reservoirdt.Rows(0).Item("UsableReservoirCapacity"))
                    outputfile.WriteLine(RR & ", " & fullpws & ", " & wa & ", " & uc)
                Next
                outputfile.WriteLine()
                outputfile.WriteLine("AQUIFER CHARACTERISTICS")
                outputfile.WriteLine()
                outputfile.WriteLine("Reservoir Name, Transmissivity (ft/day), Storage Coefficient, Aquifer Width (ft)")
                For r As Integer = 1 To ressys
                    TblMainReservoirTableTableAdapter.FillByResName(Me.FY3DataDataSet.tblMainReservoirTable, ResGraph(r))
                    Dim reservoirdt As DataTable = Me.FY3DataDataSet.tblMainReservoirTable
                    Dim RR As String = CStr(reservoirdt.Rows(0).Item("reservoirname"))
                    Dim ttt As Double = CDbl(reservoirdt.Rows(0).Item("transmissivity"))
                    Dim sc As Double = CDbl(reservoirdt.Rows(0).Item("StorageCoefficient"))
                    Dim wca As Double = CDbl(reservoirdt.Rows(0).Item("WidthOfAquifer"))
                    outputfile.WriteLine(RR & ", " & ttt & ", " & sc & ", " & wca)
                Next
                outputfile.WriteLine()
                outputfile.WriteLine("PEAK USAGE FACTORS")
                outputfile.WriteLine()
                Dim ss As String = "Month "
                For r As Integer = 1 To ressys
                    ss = ss & ", " & reservoirname(r)
                Next
                outputfile.WriteLine(ss)

                For m As Integer = 1 To 12
                    ss = m
                    For r As Integer = 1 To ressys
                        ss = ss & ", " & PUF(r, m)
                    Next
                    outputfile.WriteLine(ss)
                Next

                outputfile.WriteLine()
                outputfile.WriteLine("WATER USE BY OTHER USERS (million gallons per day)")
                outputfile.WriteLine()
                ss = "Month "
                For r As Integer = 1 To ressys
                    ss = ss & ", " & reservoirname(r)
                Next
                outputfile.WriteLine(ss)
                For m As Integer = 1 To 12
                    ss = m
                    For r As Integer = 1 To ressys
                        ss = ss & ", " & OtherWD(r, m)
                    Next
                    outputfile.WriteLine(ss)
                Next

                outputfile.WriteLine()
                outputfile.WriteLine("CONTROLLED RELEASES (million gallons per day)")
                outputfile.WriteLine()
                ss = "Month "
                For r As Integer = 1 To ressys
                    ss = ss & ", " & reservoirname(r)
                Next
                outputfile.WriteLine(ss)
                For m As Integer = 1 To 12
                    ss = m
                    For r As Integer = 1 To ressys
                        ss = ss & ", " & ReleaseRate(r, m)
                    Next
                    outputfile.WriteLine(ss)
                Next

                outputfile.WriteLine()
                outputfile.WriteLine("RESERVOIR OPERATIONS AND DEMAND MANAGEMENT SCENARIOS")
                outputfile.WriteLine()

                outputfile.WriteLine("Reservoir Reliability, " & lblreliability.Text)
                outputfile.WriteLine("Number of allowable reservoir failure days during simulation, " & txtFailDays.Text)
                outputfile.WriteLine("Number of failure periods during simulation, " & txtFailPer.Text)
                outputfile.WriteLine("Average duration of failure periods (days), " & txtFailDur.Text)
                outputfile.WriteLine("Average water deficit during failure periods (million gallons per day) " & txtFailMag.Text)
                outputfile.WriteLine("Demand Management Criteria")
                outputfile.WriteLine("Level 1 percentage of storage below which water conservation will be implemented, " & txtPctStorage.Text)
                outputfile.WriteLine("Level 1 percentage by which water demand can be reduced " & txtPctReduction.Text)
                outputfile.WriteLine("Level 2 percentage of storage below which water conservation will be implemented, " & txtPctStorage1.Text)
                outputfile.WriteLine("Level 2 percentage by which water demand can be reduced " & txtPctReduction1.Text)
                outputfile.WriteLine("Level 3 percentage of storage below which water conservation will be implemented, " & txtPctStorage2.Text)
                outputfile.WriteLine("Level 3 percentage by which water demand can be reduced " & txtPctReduction2.Text)

            End Using
        End If

    End Sub

End Class
