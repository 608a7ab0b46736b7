' Finds a reservoir's firm yield: the largest daily withdrawal that a day-by-day water balance,
' run over the stored climate and streamflow record, can meet while failing on no more than the
' allowed number of days. The click handler first validates the monthly, aquifer and
' demand-management inputs. It then loads the daily climate, bathymetry and streamflow rows for
' the reservoir id into local arrays. A coarse-to-fine search reruns the whole balance at each
' trial yield; each day's end storage, spill and level change feed the next day and, with
' groundwater on, every later day within a cutoff. After the search, a last run at the chosen
' yield refills the daily arrays, so the failure statistics and the optional summary and daily
' text files describe the reported yield rather than the last trial.
Partial Public Class frmReservoirInfo
    Inherits System.Windows.Forms.Form

#Region "Calculate Firm Yield"

    ''' <summary>
    ''' Each validation check stops at the first bad input with a message box and leaves
    ''' txtFirmYield empty. No table is queried until every check has passed, so an early exit
    ''' changes nothing but the cleared result box and the tab pages.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Calculates and displays the reservoir firm yield
        txtFirmYield.Text = ""
        Application.DoEvents()

        'make all pages visible
        TabControl1.TabPages(1).Show()
        TabControl1.TabPages(2).Show()
        TabControl1.TabPages(0).Show()
        TabControl1.TabPages(3).Show()
        HideOtherTabPages()

        'check inputs: PUFs, releases, withdrawals, scaling factor

        Dim txtbox As TextBox

        'check PUFs, releases, and withdrawals for missing or non-numeric values
        Dim ct As Integer = 1
        ' Months 1 to 12 are checked in turn, and within a month the peak usage factor is checked
        ' before the release and the other-user withdrawal. The message therefore names the first
        ' empty or non-numeric box found in that order.
        Do
            txtbox = TabControl1.TabPages(1).Controls.Item("txtPUF" & ct)
            If String.IsNullOrEmpty(txtbox.Text) = True Then
                MsgBox("Please enter a value for all Peak Usage Factors")
                Exit Sub
            ElseIf IsNumeric(txtbox.Text) = False Then
                MsgBox("Non-numeric Peak Usage Factor entered.  Please try again")
                Exit Sub
            End If
            txtbox = TabControl1.TabPages(1).Controls.Item("txtRelease" & ct)
            If String.IsNullOrEmpty(txtbox.Text) = True Then
                MsgBox("Please enter a value for all Required Releases")
                Exit Sub
            ElseIf IsNumeric(txtbox.Text) = False Then
                MsgBox("Non-numeric Required Release entered.  Please try again")
                Exit Sub
            End If
            txtbox = TabControl1.TabPages(1).Controls.Item("txtotherwd" & ct)
            If String.IsNullOrEmpty(txtbox.Text) = True Then
                MsgBox("Please enter a value for all Withdrawals by other users")
                Exit Sub
            ElseIf IsNumeric(txtbox.Text) = False Then
                MsgBox("Non-numeric Withdrawal by other user entered.  Please try again")
                Exit Sub
            End If
            ct = ct + 1
        Loop While ct <= 12

        'check that PUFS sum to 12
        Dim pufsum As Double = 0
        Dim cn As Integer = 1
        ' The sum is taken only after every factor box has passed IsNumeric in the loop above, so
        ' CDbl receives numeric text here.
        For cn = 1 To 12
            txtbox = TabControl1.TabPages(1).Controls.Item("txtPUF" & cn)
            pufsum = pufsum + CDbl(txtbox.Text)
        Next cn
        ' Rounding to two decimals allows small entry errors: factors summing to 11.996 round to
        ' 12.00 and pass, while 11.99 is rejected. Twelve values of 1, or six of 1.2 with six of
        ' 0.8, both pass.
        pufsum = Math.Round(pufsum, 2)
        If pufsum <> 12 Then
            MsgBox("Peak usage factors must add up to 12")
            Exit Sub
        End If

        'check aquifer inputs
        If String.IsNullOrEmpty(txtTransmissivity.Text) = True Then
            MsgBox("Please enter aquifer transmissivity in feet per day")
            Exit Sub
        ElseIf IsNumeric(txtTransmissivity.Text) = False Then
            MsgBox("Non-numeric value entered for aquifer Transmissivity.  Please try again.")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtAquiferWidth.Text) = True Then
            MsgBox("Please enter aquifer width in feet")
            Exit Sub
        ElseIf IsNumeric(txtAquiferWidth.Text) = False Then
            MsgBox("Non-numeric value entered for aquifer width.  Please try again.")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtStorageCoef.Text) = True Then
            MsgBox("Please enter the storage coefficient")
            Exit Sub
        ElseIf IsNumeric(txtStorageCoef.Text) = False Then
            MsgBox("Non-numeric value entered for storage coefficient.  Please try again.")
            Exit Sub
        End If

        'check failure and management inputs
        If String.IsNullOrEmpty(txtFailureDays.Text) = True Then
            ' A blank failure-day count is written back as 0, which makes the search require a
            ' yield that is met on every day.
            txtFailureDays.Text = 0
        ElseIf IsNumeric(txtFailureDays.Text) = False Then
            MsgBox("Non-numeric value entered for reservoir failure-criteria.  Please try again.")
            Exit Sub
        End If

        ' Blank demand-management boxes are likewise written back as 0, so an empty scenario field
        ' means a threshold of 0 or a reduction of 0 for that level.
        If String.IsNullOrEmpty(txtPctStorage.Text) = True Then
            txtPctStorage.Text = 0
        End If
        If String.IsNullOrEmpty(txtPctStorage1.Text) = True Then
            txtPctStorage1.Text = 0
        End If
        If String.IsNullOrEmpty(txtPctStorage2.Text) = True Then
            txtPctStorage2.Text = 0
        End If
        ' Because the ElseIf chain stops at its first true test, the range checks run only after
        ' all three threshold boxes parse. Each value must then lie within 0 to 100 inclusive.
        If IsNumeric(txtPctStorage.Text) = False Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf IsNumeric(txtPctStorage1.Text) = False Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf IsNumeric(txtPctStorage2.Text) = False Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf Convert.ToDouble(txtPctStorage.Text) > 100 Or Convert.ToDouble(txtPctStorage.Text) < 0 Then
            MsgBox("Please enter a value betwee 0 and 100 for demand management scenario inputs.")
            Exit Sub
        ElseIf Convert.ToDouble(txtPctStorage1.Text) > 100 Or Convert.ToDouble(txtPctStorage1.Text) < 0 Then
            MsgBox("Please enter a value betwee 0 and 100 for demand management scenario inputs.")
            Exit Sub
        ElseIf Convert.ToDouble(txtPctStorage2.Text) > 100 Or Convert.ToDouble(txtPctStorage2.Text) < 0 Then
            MsgBox("Please enter a value betwee 0 and 100 for demand management scenario inputs.")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtDemandReduction.Text) = True Then
            txtDemandReduction.Text = 0
        End If
        If String.IsNullOrEmpty(txtDemandReduction1.Text) = True Then
            txtDemandReduction1.Text = 0
        End If
        If String.IsNullOrEmpty(txtDemandReduction2.Text) = True Then
            txtDemandReduction2.Text = 0
        End If
        ' The three reduction boxes follow the same pattern: each is parsed first, and then each
        ' must lie within 0 to 100 inclusive.
        If IsNumeric(txtDemandReduction.Text) = False Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf IsNumeric(txtDemandReduction1.Text) = False Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf IsNumeric(txtDemandReduction2.Text) = False Then
            MsgBox("Non-numeric value entered for demand reduction strategy.  Please try again")
            Exit Sub
        ElseIf Convert.ToDouble(txtDemandReduction.Text) > 100 Or Convert.ToDouble(txtDemandReduction.Text) < 0 Then
            MsgBox("Please enter a value betwee 0 and 100 for demand management scenario inputs.")
            Exit Sub
        ElseIf Convert.ToDouble(txtDemandReduction1.Text) > 100 Or Convert.ToDouble(txtDemandReduction1.Text) < 0 Then
            MsgBox("Please enter a value betwee 0 and 100 for demand management scenario inputs.")
            Exit Sub
        ElseIf Convert.ToDouble(txtDemandReduction2.Text) > 100 Or Convert.ToDouble(txtDemandReduction2.Text) < 0 Then
            MsgBox("Please enter a value betwee 0 and 100 for demand management scenario inputs.")
            Exit Sub
        End If

        ' Thresholds must not rise from level 1 to level 3. For example, 60, 40 and 20 pass, while
        ' 60, 20 and 40 are refused by this first check. Equal thresholds are allowed, since only
        ' a strictly greater later value is rejected.
        If Val(txtPctStorage2.Text) > Val(txtPctStorage1.Text) Then
            MsgBox("plesae enter demand reduction scenario such that third level demand reductions" & vbCrLf & _
                   "will occur at a lower reservoir storage than second level reductions")
            Exit Sub
        End If

        If Val(txtPctStorage1.Text) > Val(txtPctStorage.Text) Then
            MsgBox("plesae enter demand reduction scenario such that second level demand reductions" & vbCrLf & _
                   "will occur at a lower reservoir storage than first level reductions")
            Exit Sub
        End If

        'if all inputs pass tests, then get user inputs, calculate firm yield, and plot results
        Progressbar1.Visible = True
        Progressbar1.Value = 0
        ToolStripStatusLabel1.Visible = True
        ' The status label reads "Accessing Database" while tables load, "Calculating firm yield"
        ' during the search, and "Ready" once the statistics are shown.
        ToolStripStatusLabel1.Text = "Accessing Database"
        Application.DoEvents()


        'get input data from database
        Dim resID As Integer
        ' resID and DA are taken straight from the text boxes by implicit conversion. resID
        ' selects every table query below. DA, the drainage area, later divides the streamflow and
        ' sets each day's land area.
        resID = txtResID.Text
        Dim DA As Double
        DA = txtDA.Text

        Dim fdays As Integer
        If txtFailureDays.Text = "" Then
            fdays = 0
        Else
            ' fdays is the number of failure days a trial yield may have before its run is stopped
            ' and that yield is rejected.
            fdays = txtFailureDays.Text
        End If

        Dim pctstorage, demandreduction, pctstorage1, pctstorage2, demandreduction1, demandreduction2 As Double
        If txtPctStorage.Text = "" Then
            pctstorage = 0

        Else
            ' Percentages become fractions here. An entry of 60 becomes 0.6, which is later
            ' multiplied by capacity to give a usable-storage threshold.
            pctstorage = txtPctStorage.Text / 100
        End If

        If txtDemandReduction.Text = "" Then
            demandreduction = 0
        Else
            demandreduction = txtDemandReduction.Text / 100
        End If

        pctstorage1 = txtPctStorage1.Text / 100
        pctstorage2 = txtPctStorage2.Text / 100

        demandreduction1 = txtDemandReduction1.Text / 100
        demandreduction2 = txtDemandReduction2.Text / 100

        ' The monthly arrays use indexes 1 to 12 to match Month(), so index 0 is never filled.
        Dim PUF(12) As Double
        Dim dayswd(12) As Double
        Dim daysrelease(12) As Double

        'Save Peak Usage Factors, withdrawals by other users, and releases from the user interface
        Dim ctx As Integer = 1
        ' Every text box on every tab page is compared against each month's three names, so these
        ' values are found on whichever page the boxes sit.
        Do
            Dim tp As TabPage
            For Each tp In TabControl1.TabPages
                Dim ctrl As Control
                For Each ctrl In tp.Controls
                    If TypeOf ctrl Is TextBox Then
                        Dim stmp As String
                        stmp = "txtPUF" & ctx
                        If ctrl.Name = stmp Then
                            PUF(ctx) = ctrl.Text
                        End If
                        stmp = "txtOtherwd" & ctx
                        If ctrl.Name = stmp Then
                            dayswd(ctx) = ctrl.Text
                        End If
                        stmp = "txtRelease" & ctx
                        If ctrl.Name = stmp Then
                            daysrelease(ctx) = ctrl.Text
                        End If
                    End If
                Next ctrl
            Next tp
            ctx = ctx + 1
        Loop While ctx <= 12


        'pull climate data (P,E) from the database and assign the daily demand pattern,
        'withdrawals by other users and releases of each day
        Dim PrecipArr(), EvapArr(), netinArr(), withArr(), otherwdArr(), releaseArr() As Double
        Dim SimDate() As String
        Dim Tarray As DataTable

        'initialize array sizes
        ReDim PrecipArr(16072), EvapArr(16072), SimDate(16072), netinArr(16072), _
            withArr(16072), otherwdArr(16072), releaseArr(16072)

        'fetch climate data from database query and save in array
        Me.TblDailyClimateTableAdapter.FillByResID(Me.FY3DataDataSet.tblDailyClimate, resID)
        ' Tarray is reused for each table in turn, so it always refers to the table filled most
        ' recently.
        Tarray = Me.FY3DataDataSet.tblDailyClimate
        Dim j As Integer = 0
        Do
            Try
                SimDate(j) = Tarray.Rows(j).Item("Date")
                ' Precipitation and evaporation are scaled by the same fixed factor. Their
                ' difference is the net depth that is later multiplied by the water-surface area.
                PrecipArr(j) = Tarray.Rows(j).Item("precip") * 1.5782828283E-07
                EvapArr(j) = Tarray.Rows(j).Item("evap") * 1.5782828283E-07
                netinArr(j) = PrecipArr(j) - EvapArr(j)
            Catch
                MessageBox.Show("Reservoir is missing daily precipitation or evaporation data. Daily data must contain values from 10/1/1960 to 9/30/2004." & vbCrLf & _
                "To fix this problem, delete the reservoir from the database and add it again with a full climate record.")
                Exit Sub
            End Try
            'assign the monthly peak usage factor, withdrawals and releases to the day
            withArr(j) = PUF(Month(CDate(SimDate(j))))
            otherwdArr(j) = dayswd(Month(CDate(SimDate(j)))) / Myfunctions.daysinmonth(Month(CDate(SimDate(j))))
            releaseArr(j) = daysrelease(Month(CDate(SimDate(j))))
            j = j + 1
        Loop While j <= 16070

        'pull bathymetry data
        Dim elevArr(), areaArr(), volArr(), Perim() As Double
        ' The bathymetry arrays hold up to 201 rows and only the first fcount are used. A larger
        ' count raises an index error, which the Catch below reports as bad bathymetry.
        ReDim elevArr(200), areaArr(200), volArr(200), Perim(200)

        Dim fcount As Integer
        Try
            ' A row count of zero stops the run here, because every area, elevation and perimeter
            ' lookup in the balance needs this table.
            fcount = TblBathyHpsoInterpTableAdapter.CountRowsbyResID(resID)
            If fcount = 0 Then
                MessageBox.Show("There is no bathymetry data associated with this reservoir.  To fix this problem," & vbCrLf & "delete the reservoir from the database and add it again with the appropriate bathymetry data.")
                Exit Sub
            End If

            ' The rows go into the dataset's bathymetry table and are copied by position. Their
            ' order therefore becomes the order of the lookup tables passed to Myfunctions.Interp.
            TblBathyHpsoInterpTableAdapter.FillByResID(Me.FY3DataDataSet.tblBathyHpsoInterp, resID)
            Tarray = Me.FY3DataDataSet.tblBathyHpsoInterp

            For en As Integer = 0 To fcount - 1
                ' Each row pairs a volume with an elevation, a surface area and a perimeter.
                ' Interp is later given fcount of these rows, keyed by volume or, in the
                ' groundwater iteration, by elevation.
                elevArr(en) = Tarray.Rows(en).Item("Elevation_ft")
                volArr(en) = Tarray.Rows(en).Item("Volume_Mgal")
                areaArr(en) = Tarray.Rows(en).Item("area_sqmi")
                Perim(en) = Tarray.Rows(en).Item("LInContact_ft")
            Next
        Catch
            MessageBox.Show("Error processing bathymetry data.  To fix this problem, delete the reservoir from the" & vbCrLf & "database and add it again with the appropriate bathymetry data")
            Exit Sub
        End Try

        ' Checking m_frmPerim first avoids creating the perimeter form through its default
        ' instance. Only an existing form whose default box is unchecked overrides the perimeters.
        If My.Forms.m_frmPerim Is Nothing Then
            'do nothing, might not show the form
        Else
            Try
                If frmPerim.chkDefault.Checked = False Then
                    Dim v As Integer = 0
                    Do
                        ' The override form must have a numeric txtPerim box for each bathymetry
                        ' row, numbered from 0 to fcount - 1. A missing or non-numeric box lands
                        ' in the Catch and stops the run.
                        Perim(v) = frmPerim.Controls("txtPerim" & v).Text
                        v = v + 1
                    Loop While v <= fcount - 1
                End If
            Catch
                MessageBox.Show("Please check groundwater scaling factor values.  Each contour elevation must have a value.")
                Exit Sub
            End Try
        End If

        'get streamflow data from query and save to local
        Dim Qarr() As Double
        ReDim Qarr(16072)
        ' Streamflow rows are loaded for the same reservoir id and read by position, day 0 to
        ' 16070, in step with the climate rows.
        Me.TblDailyStreamflowTableAdapter.FillByResID(Me.FY3DataDataSet.tblDailyStreamflow, resID)
        Tarray = Me.FY3DataDataSet.tblDailyStreamflow
        Try
            Dim kq As Integer = 0
            Do
                ' Daily streamflow is scaled by a fixed factor and divided by the drainage area.
                ' This gives flow per unit area, which is later multiplied by the land area
                ' draining to the reservoir on each day.
                Qarr(kq) = Tarray.Rows(kq).Item("Streamflow") * 5.869646882043577E-07 / DA
                kq = kq + 1
            Loop While kq <= 16070
        Catch
            ' Too few streamflow rows or an unconvertible value lands here and ends the handler
            ' before the search starts.
            MessageBox.Show("Error processing daily streamflow.  Reservoir must have a daily streamflow record from 10/1/1960 to 9/30/2004." & vbCrLf & _
            "To fix this problem, delete the reservoir from the database and add it again with a complete streamflow record.")
            Exit Sub
        End Try

        'test for data defined groundwater inputs and assign defaults if not defined.
        Dim TR, storage, WidthA, B As Double
        If txtTransmissivity.Text Is Nothing Then
            If chkHasGroundwater.Checked Then
                MessageBox.Show("Please enter a valid transmissivity value")
                Exit Sub
            End If
        Else : TR = Convert.ToDouble(txtTransmissivity.Text)
            ' A negative transmissivity is refused, but zero passes this check.
            If TR < 0 Then
                MessageBox.Show("Please enter a valid transmissivity value")
                Exit Sub
            End If
        End If
        If txtStorageCoef.Text Is Nothing Then
            storage = 0
        Else : storage = Convert.ToDouble(txtStorageCoef.Text)
        End If
        ' Aquifer width is parsed whatever the groundwater setting, which is why the earlier
        ' checks require it.
        WidthA = Convert.ToDouble(txtAquiferWidth.Text)

        ' B is the groundwater response rate per day. For transmissivity 100, width 1000 and
        ' storage coefficient 0.1, B is 9.87 x 100 / (4 x 1,000,000 x 0.1), about 0.0025. B is
        ' read only in the groundwater branches.
        B = (Math.PI ^ 2 * TR) _
         / (4 * WidthA ^ 2 * storage) '1/day


        'assign capacity values
        Dim capacity, maxcap, deadstor As Double
        ' deadstor is the storage below usable capacity. With a bathymetry maximum of 1000 and a
        ' capacity of 800, the lowest 200 can never be withdrawn, and every run starts full at
        ' 1000.
        capacity = Convert.ToDouble(txtCapacity.Text)
        maxcap = TblBathyHpsoInterpTableAdapter.GetMaxVolume(resID)
        deadstor = maxcap - capacity

        'set up arrays for results
        Dim conarr(), GAsum(), statArr(), dillQ() As Double
        ' Result arrays are indexed by simulation day. conarr holds end-of-day storage, GAsum the
        ' day's lagged groundwater term, statArr the day's converged exchange, and dillQ the extra
        ' daily flow for reservoir id 67.
        ReDim conarr(20000), GAsum(20000), statArr(20000), dillQ(16072)

        'dillsburg special case streamflow
        'set dillsburg streamflow using one of our calibration sites
        If resID = 67 Then '67 is Dillsburg
            ' For reservoir id 67, an extra daily flow series is loaded in the same row order and
            ' added to the balance in spring months.
            Me.TblDillaStQTableAdapter.Fill(Me.FY3DataDataSet.tblDillaStQ)
            Tarray = Me.FY3DataDataSet.tblDillaStQ
            Dim z As Integer = 0
            Do
                dillQ(z) = Tarray.Rows(z).Item("Qmgd")
                z = z + 1
            Loop While z <= 16070
        End If

        Dim areabot(), landarea(), dwLocal(), inflowLocal(), demand(), diffrel(), elevend() As Double
        ReDim areabot(20000), landarea(20000), dwLocal(20000), inflowLocal(20000), demand(20000), _
            diffrel(20000), elevend(20000)

        Dim unctr(), DayFailed(), LevelChange() As Double
        ' unctr holds each day's spill above maxcap and DayFailed marks failure days with 1.
        ' LevelChange holds each day's change in water-surface elevation, which the groundwater
        ' sum reads on later days.
        ReDim unctr(20000), DayFailed(20000), LevelChange(20000)
        ' Search steps from coarse to fine. Index 0 is unused and index 9 (0) exists only so
        ' that increment(StepIndex + 1) stays in range when StepIndex is 8.
        Dim increment() As Double = {Nothing, 5, 1, 0.5, 0.1, 0.05, 0.01, 0.005, 0.001, 0}
        Dim supplied() As Double
        ' supplied holds the withdrawal actually met on each day, and failstats later compares it
        ' with demand.
        ReDim supplied(16071)
        ' The top-of-table surface area is added to the drainage area, so subtracting each day's
        ' current surface area leaves the land that drains in. With a drainage area of 10 and a
        ' top area of 0.5, a day with a surface area of 0.4 has 10.1 of land.
        DA = DA + areaArr(fcount - 1)

        'local variables of the daily water balance
        Dim StartStorage, ddraw, ddraw1, tval, tvala, tvald, ra, ra1, rad, expua, expuaplus1, expfactor, Xs1 As Double
        Dim Qbal, QPass, elev2, elev3, eta0, eta1, eta2, ywellsum, ywellsum2, wellpf, AcWat, winter As Double
        ' dwrel is the time step and is reset to 1 every day, so the eta values below are
        ' elevation changes per day.
        Dim dwrel, iter, cy As Integer
        Dim YieldTop, TrialYield, BestYield As Double

        ' Search over test yields. It starts at 5 with step 1 (StepIndex 2) and ends after
        ' step 0.001 (StepIndex 8).
        Progressbar1.Value = 10
        ToolStripStatusLabel1.Text = "Calculating firm yield"
        Application.DoEvents()

        'do analysis at each test yield individually since groundwater varies as a function of storage
        YieldTop = 5
        ' TrialYield is the yield under test. BestYield is the highest yield that has passed so
        ' far and starts at 0.
        TrialYield = YieldTop
        ' For a true firm yield of 3.27, step 1 tests 5, 4 and 3 (pass). Step 0.5 tests 3.5, step
        ' 0.1 tests 3.4, 3.3 and 3.2 (pass), and step 0.05 tests 3.25 (pass). Step 0.01 tests
        ' 3.29, 3.28 and 3.27 (pass), step 0.005 tests 3.275, and step 0.001 tests 3.274 down to
        ' 3.271, leaving BestYield at 3.27.
        BestYield = 0
        Dim StepIndex As Integer = 2
        Dim Sustained As Boolean
        Dim nday As Integer
        Do
            ' Sustained is reset for each step level, so the inner loop always simulates at least
            ' one trial.
            Sustained = False

            ' One pass of the inner loop simulates every day at TrialYield. A failure steps
            ' TrialYield down, and the loop ends on a pass or when the step reaches BestYield.
            Do While Not Sustained
                ' nday is reset for each trial run, so the failure allowance applies to one run
                ' and not to the whole search.
                nday = 0
                For cy = 0 To 16070
                    If cy = 0 Then
                        ' Day 0 starts full at maxcap, and each later day starts from the previous
                        ' day's end storage in conarr. The days must therefore be run in order.
                        StartStorage = maxcap
                    Else
                        StartStorage = conarr(cy - 1)
                    End If

                    dwrel = 1
                    ddraw = 0

                    If chkHasGroundwater.Checked = True Then
                        ' Day 0 has no earlier level changes, so its groundwater term is 0.
                        If cy = 0 Then
                            GAsum(cy) = 0
                        Else
                            Dim ct3 As Integer
                            ' Every earlier day back to the cutoff adds to today's groundwater
                            ' term, so the work per day grows with the cutoff length.
                            For ct3 = cy - 1 To 0 Step -1
                                'stop groundwater calcs after a certain length of time
                                If cy - ct3 > 2.5 * WidthA ^ 2 * storage / TR Then
                                    Exit For
                                End If
                                'calc u*e and u*e+1 as part of the ddraw equation
                                tval = B * (cy - ct3)
                                ' Each past day's elevation change (LevelChange) is weighted by
                                ' the drop in the response between lags (cy-ct3) and
                                ' (cy-ct3+1).
                                ra = Myfunctions.CalcTaylor(tval)

                                ' With B about 0.0025, a lag of 10 days passes 0.025 to CalcTaylor
                                ' and the next lag of 11 passes 0.0275. Both results are scaled by
                                ' the same constant before they are subtracted.
                                expua = 0.8105694691387022 * ra
                                tvala = B * (cy - ct3 + 1)
                                ra1 = Myfunctions.CalcTaylor(tvala)
                                expuaplus1 = 0.8105694691387022 * ra1
                                'now calc ddraw(0)-ddraw(1)
                                ddraw1 = -LevelChange(ct3) * WidthA * storage * (expua - expuaplus1)
                                'accumulate values
                                ddraw = ddraw + ddraw1
                            Next

                            'now calc Ga(t) = ddraw* DW*DL
                            Xs1 = Myfunctions.Interp(volArr, Perim, fcount, StartStorage) 'perimeter
                            ' The summed term is multiplied by the perimeter interpolated from the
                            ' start-of-day storage and by a fixed factor. The result is added to
                            ' Qbal below.
                            GAsum(cy) = ddraw * dwrel * Xs1 * 7.481 / 10 ^ 6

                        End If

                    Else 'case of no groundwater contributions
                        GAsum(cy) = 0

                    End If

                    'reservoir surface area at the beginning of the day
                    If resID = 47 Then
                        ' Reservoir id 47 is given no surface area, so it receives no net
                        ' precipitation and its whole adjusted drainage area counts as land.
                        areabot(cy) = 0
                    Else
                        areabot(cy) = Myfunctions.Interp(volArr, areaArr, fcount, StartStorage)
                    End If

                    ' landarea shrinks as the pool grows, so area moves from streamflow yield to
                    ' direct net precipitation on the water surface.
                    landarea(cy) = DA - areabot(cy)

                    'net precipitation on the reservoir and streamflow from the rest of the drainage area
                    dwLocal(cy) = netinArr(cy) * areabot(cy) * 1101117.147743
                    inflowLocal(cy) = Qarr(cy) * landarea(cy) * 1101117.14743

                    'adjust summer withdrawals
                    demand(cy) = TrialYield * withArr(cy)
                    ' In months 6 to 9, demand is cut by the most severe level whose threshold the
                    ' previous day's usable storage is below. With capacity 800 and thresholds
                    ' 0.6, 0.4 and 0.2, usable storage of 300 is under 320 but not under 160.
                    ' Level 2 applies, so a demand of 2 with a 20 percent cut becomes 1.6. Day 0
                    ' is never cut.
                    If cy > 0 Then
                        If Month(CDate(SimDate(cy))) < 10 And Month(CDate(SimDate(cy))) > 5 Then
                            If conarr(cy - 1) - deadstor < pctstorage2 * capacity Then
                                demand(cy) = demand(cy) - demand(cy) * demandreduction2
                            ElseIf conarr(cy - 1) - deadstor < pctstorage1 * capacity Then
                                demand(cy) = demand(cy) - demand(cy) * demandreduction1
                            ElseIf conarr(cy - 1) - deadstor < pctstorage * capacity Then
                                demand(cy) = demand(cy) - demand(cy) * demandreduction
                            End If
                        End If
                    End If

                    ' Qbal is the storage available before withdrawal: start storage plus net
                    ' precipitation, land inflow and the groundwater term, minus the other users'
                    ' withdrawal and the required release.
                    Qbal = dwLocal(cy) + inflowLocal(cy) + StartStorage - otherwdArr(cy) _
                        - releaseArr(cy) + GAsum(cy)

                    'add winter contributions for Dillsburg
                    If resID = 67 Then
                        ' For id 67, the extra flow plus the previous day's spill is capped at 3.
                        ' It is added only in months 3 to 5, so one day's spill can raise the next
                        ' day's inflow.
                        If cy = 0 Then
                            winter = dillQ(cy)
                        Else
                            winter = dillQ(cy) + unctr(cy - 1)
                        End If

                        If winter > 3 Then
                            winter = 3
                        End If
                        If Month(CDate(SimDate(cy))) > 2 And Month(CDate(SimDate(cy))) < 6 Then
                            Qbal = Qbal + winter
                        End If
                    End If

                    'withdrawal that can be met from the available storage
                    If Qbal < deadstor Then
                        ' Withdrawal never draws storage below deadstor. With deadstor 200 and a
                        ' demand of 2, a Qbal of 201.5 supplies 1.5 and a Qbal of 199 supplies
                        ' nothing.
                        supplied(cy) = 0
                    Else
                        If Qbal - demand(cy) < deadstor Then
                            supplied(cy) = Qbal - deadstor
                        Else
                            supplied(cy) = demand(cy)
                        End If
                    End If

                    ' Qbal now holds the storage after withdrawal; the end-of-day classes below
                    ' compare it with maxcap and deadstor.
                    Qbal = Qbal - supplied(cy)

                    'now find next day's storage
                    If chkHasGroundwater.Checked Then
                        ' B and dwrel do not change within a day, so expfactor stays fixed through
                        ' the iteration below. That iteration searches for a groundwater exchange
                        ' consistent with the level change it causes.
                        tvald = B * dwrel
                        rad = Myfunctions.CalcTaylor(tvald)
                        expfactor = 1 - 0.8105694691387022 * rad
                        'calc water surface elevation at beginning and end of period
                        elev2 = Myfunctions.Interp(volArr, elevArr, fcount, StartStorage)
                        ' Qbal outside the table is clamped to 0 or maxcap before lookup. This
                        ' gives a first estimate of the end-of-day elevation, before any
                        ' groundwater.
                        If Qbal <= 0 Then
                            elev3 = Myfunctions.Interp(volArr, elevArr, fcount, 0)
                        ElseIf Qbal > maxcap Then
                            elev3 = Myfunctions.Interp(volArr, elevArr, fcount, maxcap)
                        Else : elev3 = Myfunctions.Interp(volArr, elevArr, fcount, Qbal)
                        End If
                        ' Because dwrel is 1, eta0 is simply the end elevation minus the start
                        ' elevation.
                        eta0 = (elev3 - elev2) / dwrel

                        'then use secant method to solve end of day storage
                        ywellsum = 0
                        ' eta2 starts at 0. When the first elevation change is already within
                        ' 0.001 of zero, the loop body never runs and the day's exchange stays 0.
                        eta2 = 0
                        QPass = Qbal
                        iter = 0
                        eta1 = eta0

                        ' Each pass turns the latest elevation change into an exchange, rebuilds
                        ' the end storage and elevation from it, and stops once two successive
                        ' changes differ by less than 0.001.
                        Do Until Math.Abs(eta0 - eta2) < 0.001
                            iter = iter + 1

                            ' At most 999 full passes are made. The 999th exchange is saved, and
                            ' on the next pass the exchange becomes the average of the last two
                            ' estimates, with no further elevation update.
                            If iter < 1000 Then
                                If iter = 999 Then
                                    ywellsum2 = ywellsum
                                End If
                                'assign approximate change in storage
                                wellpf = -eta1 * WidthA * storage * expfactor
                                ' Within the iteration, the perimeter is looked up by the current
                                ' end elevation, not by volume as in the lagged term.
                                Xs1 = Myfunctions.Interp(elevArr, Perim, fcount, elev3) 'perimeter
                                ywellsum = Xs1 * wellpf * dwrel * 7.481 / 10 ^ 6
                                ' Positive inflow first fills any shortfall in supply. If it is
                                ' smaller than the shortfall, all of it goes to supply and storage
                                ' stays at Qbal. Otherwise, supply is topped up to demand and
                                ' QPass becomes Qbal plus the shortfall AcWat. A negative
                                ' exchange, or a demand already met, changes storage directly.
                                If ywellsum > 0 Then
                                    If supplied(cy) < demand(cy) Then
                                        If ywellsum < demand(cy) - supplied(cy) Then
                                            supplied(cy) = supplied(cy) + ywellsum
                                            QPass = Qbal
                                        Else
                                            AcWat = demand(cy) - supplied(cy)
                                            supplied(cy) = demand(cy)
                                            QPass = Qbal + AcWat
                                        End If
                                    Else
                                        QPass = Qbal + ywellsum
                                    End If
                                Else
                                    QPass = Qbal + ywellsum
                                End If

                                ' QPass is clamped to the table range for the elevation lookup
                                ' only; QPass itself is kept for the end-of-day classes.
                                If QPass < 0 Then
                                    elev3 = Myfunctions.Interp(volArr, elevArr, fcount, 0)
                                ElseIf QPass > maxcap Then
                                    elev3 = Myfunctions.Interp(volArr, elevArr, fcount, maxcap)
                                Else
                                    elev3 = Myfunctions.Interp(volArr, elevArr, fcount, QPass)
                                End If

                                'keep the previous estimate and calc the new one
                                eta2 = eta1
                                eta0 = (elev3 - elev2) / dwrel
                                eta1 = eta0
                            Else : ywellsum = (ywellsum + ywellsum2) / 2
                                QPass = Qbal + ywellsum
                                Exit Do
                            End If

                            'keep looping until secant estimate differs from previous secant estimate by less than .001
                        Loop

                        ' statArr keeps the day's final exchange after the iteration ends.
                        statArr(cy) = ywellsum

                        ' Days are classed in order. Storage above maxcap spills the excess and
                        ' counts as met. Storage at or below zero, at or below deadstor, or supply
                        ' short of demand each count as a failure day.
                        If QPass > maxcap Then
                            unctr(cy) = QPass - maxcap
                            conarr(cy) = maxcap
                            DayFailed(cy) = 0
                            Sustained = True
                        ElseIf QPass <= 0 Then
                            unctr(cy) = 0
                            ' An empty reservoir ends the day at 0 storage, and the next day
                            ' starts from 0.
                            conarr(cy) = 0
                            DayFailed(cy) = 1
                            ' Failure days need not be consecutive; nday counts every failure in
                            ' the run.
                            nday = nday + 1
                            ' More failure days than the allowance ends this run early with
                            ' Sustained False, meaning the tested yield fails.
                            If nday > fdays Then
                                Sustained = False
                                Exit For
                            End If
                        ElseIf QPass <= deadstor Then
                            unctr(cy) = 0
                            ' Storage at or below deadstor is kept as computed, so the next day
                            ' starts from that low value.
                            conarr(cy) = QPass
                            DayFailed(cy) = 1
                            nday = nday + 1
                            If nday > fdays Then
                                Sustained = False
                                Exit For
                            End If
                        ElseIf supplied(cy) < demand(cy) Then
                            ' Sustained is set True on each fully met day. A failure day within
                            ' the allowance leaves it unchanged.
                            unctr(cy) = 0
                            conarr(cy) = QPass
                            DayFailed(cy) = 1
                            nday = nday + 1
                            If nday > fdays Then
                                Sustained = False
                                Exit For
                            End If
                        Else : unctr(cy) = 0
                            conarr(cy) = QPass
                            DayFailed(cy) = 0
                            Sustained = True
                        End If

                        'elevation at the end of the day and change in elevation during the day
                        elevend(cy) = Myfunctions.Interp(volArr, elevArr, fcount, conarr(cy))
                        ' LevelChange stores the day's rise or fall in elevation. The lag loop
                        ' reads it on every later day within the cutoff, so it must be written
                        ' before the next day is simulated.
                        LevelChange(cy) = elevend(cy) - Myfunctions.Interp(volArr, elevArr, fcount, StartStorage)

                    Else
                        'case when no groundwater is present
                        If Qbal > maxcap Then
                            ' Without groundwater, the same classes are applied to Qbal directly,
                            ' and LevelChange is not written because only the groundwater branch
                            ' reads it.
                            unctr(cy) = Qbal - maxcap
                            conarr(cy) = maxcap
                            DayFailed(cy) = 0
                            Sustained = True
                        ElseIf Qbal <= 0 Then
                            unctr(cy) = 0
                            conarr(cy) = 0
                            DayFailed(cy) = 1
                            nday = nday + 1
                            If nday > fdays Then
                                Sustained = False
                                Exit For
                            End If
                        ElseIf Qbal <= deadstor Then
                            unctr(cy) = 0
                            conarr(cy) = Qbal
                            DayFailed(cy) = 1
                            nday = nday + 1
                            If nday > fdays Then
                                Sustained = False
                                Exit For
                            End If
                        ElseIf supplied(cy) < demand(cy) Then
                            unctr(cy) = 0
                            conarr(cy) = Qbal
                            DayFailed(cy) = 1
                            nday = nday + 1
                            If nday > fdays Then
                                Sustained = False
                                Exit For
                            End If
                        Else : unctr(cy) = 0
                            conarr(cy) = Qbal
                            DayFailed(cy) = 0
                            Sustained = True
                        End If

                    End If
                Next cy

                'keep the last successful yield
                If Sustained = True Then
                    ' A run that ends with Sustained True records this yield as the best so far.
                    BestYield = TrialYield
                    ' While climbing at step 5, a pass at or above YieldTop ends this step
                    ' level right away.
                    If TrialYield >= YieldTop Then
                        ' Leaving here keeps Sustained True, so the climb test after the inner
                        ' loop sees the pass at YieldTop.
                        Exit Do
                    End If
                End If

                'step the tested yield down after a failure
                If Sustained = False Then
                    ' A failed trial drops by the current step and is rounded to three decimals,
                    ' so repeated steps such as 0.1 do not drift. From 3.4 at step 0.1, the next
                    ' trial is 3.3.
                    TrialYield = TrialYield - increment(StepIndex)
                    TrialYield = Math.Round(TrialYield, 3)
                End If

                ' Reaching BestYield means every tested yield above it at this step has failed.
                ' The step level ends with TrialYield set to BestYield without rerunning it.
                If TrialYield <= BestYield Then
                    TrialYield = BestYield
                    Sustained = True
                End If
            Loop

            If Sustained = True Then
                ' A pass at or above YieldTop during the step-1 phase switches to step 5 and
                ' raises YieldTop by 4, so the search keeps climbing.
                If StepIndex = 2 Then
                    If TrialYield >= YieldTop Then
                        ' Example: a run at 5 passes, YieldTop becomes 5 + 5 - 1 = 9, and the next
                        ' trial is 9. If 9 passes, the next is 13; if 13 then fails, 12 is tested
                        ' at step 1. The StepIndex decrease is undone by the increase at the end
                        ' of this pass, and the bar's loss offsets its gain.
                        StepIndex = StepIndex - 1
                        YieldTop = TrialYield + increment(StepIndex) - increment(StepIndex + 1)
                        ProgressBar1.Value = ProgressBar1.Value - 10
                    End If

                End If
            End If

            ' The next level starts one old step above the current yield, minus one new step.
            ' After settling at 3 with step 1, the next trial is 3 + 1 - 0.5 = 3.5, the highest
            ' untested value on the finer grid just under 4.
            TrialYield = TrialYield + increment(StepIndex) - increment(StepIndex + 1)
            TrialYield = Math.Round(TrialYield, 3)

            ProgressBar1.Value = ProgressBar1.Value + 10

            ' The search ends after the 0.001 step (StepIndex 8). The yield is resolved to 0.001
            ' before txtFirmYield shows it rounded to two decimals.
            StepIndex = StepIndex + 1
        Loop While StepIndex <= 8

        'set firm yield value to the highest successful yield tested
        Dim yfirm As Double = BestYield
        'assign calculated firm yield to user interface
        txtFirmYield.Text = Math.Round(yfirm, 2)
        ' The arrays still hold the final trial, which may have failed and stopped early. This run
        ' covers every day at the firm yield with no failure limit, so demand, supplied, conarr
        ' and unctr describe the reported yield.
        TrialYield = yfirm

        'run the model with the firm yield
        For cy = 0 To 16070
            If cy = 0 Then
                StartStorage = maxcap
            Else
                StartStorage = conarr(cy - 1)
            End If

            dwrel = 1
            ddraw = 0
            If chkHasGroundwater.Checked = True Then
                If cy = 0 Then
                    GAsum(cy) = 0
                Else
                    Dim ct3 As Integer
                    For ct3 = cy - 1 To 0 Step -1
                        'stop groundwater calcs after a certain length of time
                        If cy - ct3 > 2.5 * WidthA ^ 2 * storage / TR Then
                            Exit For
                        End If

                        'calc u*e and u*e+1 as part of the ddraw equation
                        tval = B * (cy - ct3)
                        ra = Myfunctions.CalcTaylor(tval)

                        expua = 0.8105694691387022 * ra
                        tvala = B * (cy - ct3 + 1)
                        ra1 = Myfunctions.CalcTaylor(tvala)
                        expuaplus1 = 0.8105694691387022 * ra1
                        'now calc ddraw(0)-ddraw(1)
                        ddraw1 = -LevelChange(ct3) * WidthA * storage * (expua - expuaplus1)
                        'accumulate values
                        ddraw = ddraw + ddraw1
                    Next

                    'now calc Ga(t) = ddraw* DW*DL
                    Xs1 = Myfunctions.Interp(volArr, Perim, fcount, StartStorage) 'perimeter
                    GAsum(cy) = ddraw * dwrel * Xs1 * 7.481 / 10 ^ 6

                End If
            Else 'case of no groundwater contributions
                GAsum(cy) = 0
            End If

            'reservoir surface area at the beginning of the day
            If resID = 47 Then
                areabot(cy) = 0
            Else
                areabot(cy) = Myfunctions.Interp(volArr, areaArr, fcount, StartStorage)
            End If

            landarea(cy) = DA - areabot(cy)

            'net precipitation on the reservoir and streamflow from the rest of the drainage area
            dwLocal(cy) = netinArr(cy) * areabot(cy) * 1101117.147743
            inflowLocal(cy) = Qarr(cy) * landarea(cy) * 1101117.14743

            'adjust summer withdrawals
            demand(cy) = TrialYield * withArr(cy)
            If cy > 0 Then
                If Month(CDate(SimDate(cy))) < 10 And Month(CDate(SimDate(cy))) > 5 Then
                    If conarr(cy - 1) - deadstor < pctstorage2 * capacity Then
                        demand(cy) = demand(cy) - demand(cy) * demandreduction2
                    ElseIf conarr(cy - 1) - deadstor < pctstorage1 * capacity Then
                        demand(cy) = demand(cy) - demand(cy) * demandreduction1
                    ElseIf conarr(cy - 1) - deadstor < pctstorage * capacity Then
                        demand(cy) = demand(cy) - demand(cy) * demandreduction
                    End If
                End If
            End If

            ' The balance, the spring flow for id 67 and the deadstor supply limit follow the same
            ' rules as in the search runs.
            Qbal = dwLocal(cy) + inflowLocal(cy) + StartStorage - otherwdArr(cy) _
                - releaseArr(cy) + GAsum(cy)

            'add winter contributions for Dillsburg
            If resID = 67 Then
                If cy = 0 Then
                    winter = dillQ(cy)
                Else
                    winter = dillQ(cy) + unctr(cy - 1)
                End If

                If winter > 3 Then
                    winter = 3
                End If
                If Month(CDate(SimDate(cy))) > 2 And Month(CDate(SimDate(cy))) < 6 Then
                    Qbal = Qbal + winter
                End If
            End If

            'withdrawal that can be met from the available storage
            If Qbal < deadstor Then
                supplied(cy) = 0
            Else
                If Qbal - demand(cy) < deadstor Then
                    supplied(cy) = Qbal - deadstor
                Else
                    supplied(cy) = demand(cy)
                End If
            End If

            Qbal = Qbal - supplied(cy)

            'now find next day's storage
            If chkHasGroundwater.Checked Then
                tvald = B * dwrel
                rad = Myfunctions.CalcTaylor(tvald)
                expfactor = 1 - 0.8105694691387022 * rad
                'calc water surface elevation at beginning and end of period
                elev2 = Myfunctions.Interp(volArr, elevArr, fcount, StartStorage)
                If Qbal <= 0 Then
                    elev3 = Myfunctions.Interp(volArr, elevArr, fcount, 0)
                ElseIf Qbal > maxcap Then
                    elev3 = Myfunctions.Interp(volArr, elevArr, fcount, maxcap)
                Else : elev3 = Myfunctions.Interp(volArr, elevArr, fcount, Qbal)
                End If
                eta0 = (elev3 - elev2) / dwrel

                'then use secant method to solve end of day storage
                ywellsum = 0
                eta2 = 0
                QPass = Qbal
                iter = 0
                eta1 = eta0

                ' The groundwater iteration has the same stopping test and the same 1000-pass
                ' fallback as in the search runs.
                Do Until Math.Abs(eta0 - eta2) < 0.001
                    iter = iter + 1

                    If iter < 1000 Then
                        If iter = 999 Then
                            ywellsum2 = ywellsum
                        End If

                        'assign approximate change in storage
                        wellpf = -eta1 * WidthA * storage * expfactor
                        Xs1 = Myfunctions.Interp(elevArr, Perim, fcount, elev3) 'perimeter
                        ywellsum = Xs1 * wellpf * dwrel * 7.481 / 10 ^ 6

                        If ywellsum > 0 Then
                            If supplied(cy) < demand(cy) Then
                                If ywellsum < demand(cy) - supplied(cy) Then
                                    supplied(cy) = supplied(cy) + ywellsum
                                    QPass = Qbal
                                Else
                                    AcWat = demand(cy) - supplied(cy)
                                    supplied(cy) = demand(cy)
                                    QPass = Qbal + AcWat
                                End If
                            Else
                                QPass = Qbal + ywellsum
                            End If
                        Else
                            QPass = Qbal + ywellsum
                        End If

                        If QPass < 0 Then
                            elev3 = Myfunctions.Interp(volArr, elevArr, fcount, 0)
                        ElseIf QPass > maxcap Then
                            elev3 = Myfunctions.Interp(volArr, elevArr, fcount, maxcap)
                        Else
                            elev3 = Myfunctions.Interp(volArr, elevArr, fcount, QPass)
                        End If

                        'keep the previous estimate and calc the new one
                        eta2 = eta1
                        eta0 = (elev3 - elev2) / dwrel
                        eta1 = eta0

                    Else : ywellsum = (ywellsum + ywellsum2) / 2
                        QPass = Qbal + ywellsum
                        Exit Do
                    End If

                    'keep looping until secant estimate differs from previous secant estimate by less than .001
                Loop

                statArr(cy) = ywellsum

                ' The classes match the search runs, but failure days are only marked, not
                ' counted, and the run never stops early.
                If QPass > maxcap Then
                    unctr(cy) = QPass - maxcap
                    conarr(cy) = maxcap
                    DayFailed(cy) = 0
                ElseIf QPass <= 0 Then
                    unctr(cy) = 0
                    conarr(cy) = 0
                    DayFailed(cy) = 1
                ElseIf QPass <= deadstor Then
                    unctr(cy) = 0
                    conarr(cy) = QPass
                    DayFailed(cy) = 1
                ElseIf supplied(cy) < demand(cy) Then
                    unctr(cy) = 0
                    conarr(cy) = QPass
                    DayFailed(cy) = 1
                Else : unctr(cy) = 0
                    conarr(cy) = QPass
                    DayFailed(cy) = 0
                End If

                'elevation at the end of the day and change in elevation during the day
                elevend(cy) = Myfunctions.Interp(volArr, elevArr, fcount, conarr(cy))
                LevelChange(cy) = elevend(cy) - Myfunctions.Interp(volArr, elevArr, fcount, StartStorage)
            Else
                'case when no groundwater is present
                If Qbal > maxcap Then
                    unctr(cy) = Qbal - maxcap
                    conarr(cy) = maxcap
                    DayFailed(cy) = 0
                ElseIf Qbal <= 0 Then
                    unctr(cy) = 0
                    conarr(cy) = 0
                    DayFailed(cy) = 1
                ElseIf Qbal <= deadstor Then
                    unctr(cy) = 0
                    conarr(cy) = Qbal
                    DayFailed(cy) = 1
                ElseIf supplied(cy) < demand(cy) Then
                    unctr(cy) = 0
                    conarr(cy) = Qbal
                    DayFailed(cy) = 1
                Else : unctr(cy) = 0
                    conarr(cy) = Qbal
                    DayFailed(cy) = 0
                End If
            End If

        Next cy

        ' The final run adds the last 10 to the progress bar before the statistics are shown.
        ProgressBar1.Value = ProgressBar1.Value + 10

        ' calc failure rates for fdays<> 0
        ' Statistics are computed only when failure days are allowed; otherwise 0 is shown.
        If fdays > 0 Then
            ' failstats receives the full daily demand and supplied arrays. Elements 1 to 3 of its
            ' result fill the failure-period count, average duration and average deficit boxes;
            ' duration and deficit are rounded to two decimals.
            Dim statbase1() As Double = Myfunctions.failstats(demand, supplied)

            txtFailPer.Text = statbase1(1)
            txtFailDur.Text = Math.Round(statbase1(2), 2)
            txtFailMag.Text = Math.Round(statbase1(3), 2)
        Else
            txtFailPer.Text = 0
            txtFailDur.Text = 0
            txtFailMag.Text = 0
        End If

        ProgressBar1.Visible = False
        ToolStripStatusLabel1.Text = "Ready"

        If chkSummary.Checked = True Then
            'save simulation summary to specified location
            Dim dlg As New SaveFileDialog
            ' A cancelled dialog leaves file as Nothing, and the Using block disposes the dialog
            ' before any file is written.
            dlg.Filter = "Text (comma delimited)|*.txt"
            dlg.DefaultExt = "txt"
            dlg.Title = "Save Simulation Summary File"
            Dim file As String
            Using dlg
                If dlg.ShowDialog() = DialogResult.Cancel Then file = Nothing Else file = dlg.FileName
            End Using


            Dim sw As System.IO.StreamWriter
            Dim resName1 As String
            resName1 = txtResName.Text

            ' Comparing with = Nothing treats an empty file name the same as a cancel.
            If file = Nothing Then
                MessageBox.Show("Simulation summary file export cancelled by user.  No file created.")
            Else
                ' CreateText replaces any existing file of that name, and the Using block closes
                ' the writer even if a write throws.
                sw = System.IO.File.CreateText(file)
                Using sw
                    sw.WriteLine("SIMULATION SUMMARY DATA")
                    sw.WriteLine()
                    sw.WriteLine("Reservoir Name " & resName1)
                    sw.WriteLine("Water Supplier " & txtSupplierName.Text)
                    sw.WriteLine("Public Water Supplier Source ID " & FullPWSIDTextBox.Text())
                    sw.WriteLine()
                    ' The firm yield is written as shown in the box, already rounded to two
                    ' decimals.
                    sw.WriteLine("Reservoir Firm Yield (million gallons per day) " & txtFirmYield.Text)
                    sw.WriteLine("Reservoir drainage area (sqare miles) " & txtDA.Text)
                    sw.WriteLine("Maximum Reservoir Capacity (million gallons) " & txtCapacity.Text())
                    If chkHasGroundwater.Checked = True Then
                        sw.WriteLine("Groundwater contributions included in simulation? Yes")
                    Else
                        sw.WriteLine("Groundwater contributions included in simulation? No")
                    End If
                    sw.WriteLine("Transmissivity (ft/day) " & txtTransmissivity.Text)
                    sw.WriteLine("Storage Coefficient " & txtStorageCoef.Text)
                    sw.WriteLine("Aquifer Width (ft) " & txtAquiferWidth.Text)

                    sw.WriteLine()
                    sw.WriteLine("Peak Usage Factors")
                    ' PUF, dayswd and daysrelease are written from indexes 1 to 12 with MonthName.
                    ' The file shows the monthly entries, not the per-day values used in the run.
                    Dim m As Integer = 1
                    Dim mnthname As String
                    Do
                        mnthname = MonthName(m)
                        sw.WriteLine(mnthname & " " & PUF(m))
                        m = m + 1
                    Loop While m <= 12

                    sw.WriteLine()
                    sw.WriteLine("Withdrawals by other users (million gallons per day)")
                    Dim ct2 As Integer = 1
                    Do
                        mnthname = MonthName(ct2)
                        sw.WriteLine(mnthname & " " & dayswd(ct2))
                        ct2 = ct2 + 1
                    Loop While ct2 <= 12

                    sw.WriteLine()
                    sw.WriteLine("Controlled releases (million gallons per day)")
                    Dim ct3 As Integer = 1
                    Do
                        mnthname = MonthName(ct3)
                        sw.WriteLine(mnthname & " " & daysrelease(ct3))
                        ct3 = ct3 + 1
                    Loop While ct3 <= 12

                    sw.WriteLine()
                    sw.WriteLine("RESERVOIR AND DEMAND MANAGEMENT SCENARIOS")
                    sw.WriteLine()
                    sw.WriteLine("Number of allowable reservoir failure days in simulation " & txtFailureDays.Text)
                    ' lblReliability is written as it currently reads; this handler does not set
                    ' it.
                    sw.WriteLine("Reservoir reliability " & lblReliability.Text)
                    sw.WriteLine("Number of failure periods during simulation " & txtFailPer.Text)
                    sw.WriteLine("Average duration of failure periods (days): " & txtFailDur.Text)
                    sw.WriteLine("Average water deficit during failure periods (million gallons per day) " & txtFailMag.Text)
                    sw.WriteLine("Demand Management Criteria")
                    ' Thresholds and reductions are written as the typed percentages, not the
                    ' fractions used in the run. A blank entry appears as 0 because validation
                    ' wrote 0 back.
                    sw.WriteLine("Level 1 percentage of storage below which water conservation will be implemented " & txtPctStorage.Text)
                    sw.WriteLine("Level 1 percentage by which water demand can be reduced " & txtDemandReduction.Text)
                    sw.WriteLine("Level 2 percentage of storage below which water conservation will be implemented " & txtPctStorage1.Text)
                    sw.WriteLine("Level 2 percentage by which water demand can be reduced " & txtDemandReduction1.Text)
                    sw.WriteLine("Level 3 percentage of storage below which water conservation will be implemented " & txtPctStorage2.Text)
                    sw.WriteLine("Level 3 percentage by which water demand can be reduced " & txtDemandReduction2.Text)

                End Using
            End If
        End If


        'export daily time series data to .txt file (option)
        If chkExport.Checked = True Then

            'save file dialog window
            Dim dlg2 As New SaveFileDialog
            ' The daily file is written only when chkExport is checked, after the summary file if
            ' that was also requested, so two save dialogs may appear in turn.
            dlg2.Filter = "Text (comma delimited)|*.txt"
            dlg2.DefaultExt = "txt"
            dlg2.Title = "Save Daily Time Series Data File"
            Dim file2 As String
            Using dlg2
                If dlg2.ShowDialog() = DialogResult.Cancel Then file2 = Nothing Else file2 = dlg2.FileName
            End Using

            'store reservoir name in memory
            Dim resName2 As String
            resName2 = txtResName.Text

            'write file to location specified in file save dialog
            If file2 Is Nothing Then
                ' A cancelled daily export skips only this file; the computed results stay on the
                ' form.
                MessageBox.Show("Daily simulation data file export cancelled by user.  No file created.")
            Else
                Dim sw2 As System.IO.StreamWriter
                sw2 = System.IO.File.CreateText(file2)
                Using sw2
                    'write labels
                    sw2.WriteLine("Daily reservoir storage for " & resName2)
                    sw2.WriteLine("Date, Available Reservoir Storage (Mgal), Yield (Mgal), Controlled release(Mgal), Uncontrolled spill (Mgal)")
                    Dim x As Integer = 0

                    Do
                        Dim availstor As Double
                        ' Available storage is the day's end storage above deadstor, clamped at 0.
                        ' With deadstor 200, an end storage of 500 gives 300 and one of 150 gives
                        ' 0.
                        availstor = conarr(x) - deadstor
                        If availstor < 0 Then
                            availstor = 0
                        End If

                        ' Each line holds the date, available storage, supplied withdrawal,
                        ' required release and spill, joined by commas with default number
                        ' formatting, for example a date followed by 300,1.6,0.5,0.
                        Dim s As String = SimDate(x) & "," & availstor & "," & supplied(x) & "," & releaseArr(x) _
                        & "," & unctr(x)
                        sw2.WriteLine(s)
                        ' x runs over the same days as the simulation, so the file has one line
                        ' per simulated day, from the final run at the firm yield.
                        x = x + 1
                    Loop While x <= 16070
                End Using

            End If
        End If

        ' The simulation options tab is selected after all exports finish, and DoEvents repaints
        ' it before the handler returns.
        TabControl1.SelectedTab = tabSimOptions
        Application.DoEvents()

    End Sub

#End Region

End Class
