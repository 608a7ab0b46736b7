''' <summary>
''' Collects a new reservoir's attributes and its public water supplier, saves them, and then
''' imports the reservoir's bathymetry file and its daily climate and streamflow file into the typed
''' dataset and database. btnAddRes_Click validates the input and writes the reservoir row, plus a
''' supplier row when the combo shows the sentinel entry "Add a new water supplier". It then
''' disables itself and enables the bathymetry, climate and PUF buttons. Each import step reads the
''' reservoir ID from txtResID and disables its own button when it finishes; the bathymetry and
''' climate handlers enable btncontinue once all three buttons are disabled. Button1 reads the same
''' Enabled flags to decide which stored rows to delete when the user cancels, so these flags act as
''' the form's record of progress.
''' </summary>
Public Class frmNewRes

    ''' <summary>
    ''' Checks run in a fixed order: required fields, supplier ID assignment, numeric checks, then
    ''' database uniqueness checks. Only after all of them pass is the reservoir row written,
    ''' followed by the new supplier row. Any failed check shows a message and returns before
    ''' anything is stored.
    ''' </summary>
    Private Sub btnAddRes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRes.Click
        'retrieve main reservoir table information, with resulting datatable and data row
        'first validate data is present in all required fields
        Dim pResName As String
        Dim pNewSupplierName As String
        Dim atble As DataTable
        Dim row As FY3DataDataSet.tblMainReservoirTableRow
        Dim row2 As FY3DataDataSet.tblPublicWaterSuppliersRow
        ' The three groundwater fields are required here whatever the state of chkGW.
        If String.IsNullOrEmpty(txtResName.Text) Then
            MsgBox("Please enter a value for Reservoir Name")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtCapacity.Text) Then
            MsgBox("please enter a value for usable reservoir capacity in million gallons")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtDA.Text) Then
            MsgBox("Please enter the drainage area in square miles")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtTransmissivity.Text) Then
            MsgBox("Please enter a value for Transmissivity in square feet per day")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtStorCoefficient.Text) Then
            MsgBox("Please enter a value for the storage coefficient of the aquifer")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtAquiferWidth.Text) Then
            MsgBox("Please enter the width of the aquifer in feet")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtPWSID.Text) Then
            'obtain last unassigned key number for tblpublicwatersuppliers, and assign it to table text box for primary key (public water supplier ID)
            Dim p_id As Double = 9999999
            Dim pname As String
            Do
                pname = TblPublicWaterSuppliersTableAdapter.ScalarQuerySupplierName(CInt(p_id))
                ' For a String, "= Nothing" is also true for an empty string, so an ID whose
                ' stored name is empty also counts as free.
                If pname = Nothing Then
                    txtPWSID.Text = p_id
                    txtPWSID.ReadOnly = True
                    Exit Do
                End If
                p_id = p_id - 1
            Loop
        End If
        ' Numeric checks come after the ID step so that txtPWSID is already filled in when it is
        ' tested below.
        If Not IsNumeric(txtCapacity.Text) Then
            MsgBox("Value for reservoir capacity must be numeric")
            Exit Sub
        End If
        If Not IsNumeric(txtDA.Text) Then
            MsgBox("Value for drainage area must be numeric")
            Exit Sub
        End If
        If Not IsNumeric(txtTransmissivity.Text) Then
            MsgBox("Value for transmissivity must be numeric")
            Exit Sub
        End If
        If Not IsNumeric(txtStorCoefficient.Text) Then
            MsgBox("Value for storage coefficient must be numeric")
            Exit Sub
        End If
        If Not IsNumeric(txtAquiferWidth.Text) Then
            MsgBox("Value for aquifer width must be numeric")
            Exit Sub
        End If
        If Not IsNumeric(txtPWSID.Text) Then
            MsgBox("Value for public water supplier ID must be numeric.")
            Exit Sub
        End If
        ' PALIS, spillway and intake are optional and are only tested when text is present.
        If Not String.IsNullOrEmpty(txtPALIS.Text) And Not IsNumeric(txtPALIS.Text) Then
            MsgBox("Value for PALIS code must be numeric")
            Exit Sub
        End If
        If Not String.IsNullOrEmpty(txtSpillway.Text) And Not IsNumeric(txtSpillway.Text) Then
            MsgBox("Value for spillway elevation must be numeric")
            Exit Sub
        End If
        If Not String.IsNullOrEmpty(txtIntake.Text) And Not IsNumeric(txtIntake.Text) Then
            MsgBox("Value for elevation of lowest intake must be numeric")
            Exit Sub
        End If
        'Verify that the public water supplier ID does not have a name currently assigned if a new water supplier is being added and text has been entered in the ID field
        If cboSupplierName.Text = "Add a new water supplier" Then
            ' Reloads every supplier row from the database and refuses an ID already in use, so a
            ' hand-typed ID cannot collide with an existing supplier.
            If Not String.IsNullOrEmpty(txtPWSID.Text) Then
                Dim pID As Double
                pID = CDbl(txtPWSID.Text)
                TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)
                atble = FY3DataDataSet.tblPublicWaterSuppliers
                Dim sname As String
                For Each item In atble.Rows
                    If item.item("PublicWaterSupplierID") = pID Then
                        sname = item.Item("PublicWaterSupplierName").ToString
                        MsgBox("The public water supplier ID you have entered is already assigned to " & sname & "." & vbCrLf & "Please enter a new public water supplier ID or leave this field blank.")
                        Exit Sub
                    End If
                Next
            End If
        End If
        'determine if reservoir name is already present in database
        pResName = txtResName.Text
        ' The reservoir name must be unique. The check compares against every reservoir row
        ' freshly loaded from the database.
        TblMainReservoirTableTableAdapter.Fill(Me.FY3DataDataSet.tblMainReservoirTable)
        atble = FY3DataDataSet.tblMainReservoirTable
        For Each item In atble.Rows
            If item.item("ReservoirName") = pResName Then
                MsgBox("The reservoir name you have entered is already in the database.  Please enter a new name for this reservoir")
                Exit Sub
            End If
        Next
        'if new water supplier is being added, check if name is being used
        If cboSupplierName.Text = "Add a new water supplier" Then
            If txtNewSupplierName.Text = "" Then
                MsgBox("Please enter a water supplier")
                Exit Sub
            End If
            pNewSupplierName = txtNewSupplierName.Text
            TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)
            atble = FY3DataDataSet.tblPublicWaterSuppliers
            For Each item In atble.Rows
                If item.item("PublicWaterSupplierName") = pNewSupplierName Then
                    MsgBox("The public water supplier name you have entered is already in the database.  Please enter a new public water supplier name or select one from the drop down list")
                    Exit Sub
                End If
            Next
        End If
        'Add new row to mainreservoirtable
        'first assign existing values to text boxes to data row of datset
        row = Me.FY3DataDataSet.tblMainReservoirTable.NewRow()
        'need to assign each value for each element of row separately.  Does not work to try to assign an entire dataset table row to a datarow.
        row.ReservoirName = txtResName.Text
        row.UsableReservoirCapacity = txtCapacity.Text
        row.Transmissivity = txtTransmissivity.Text
        row.StorageCoefficient = txtStorCoefficient.Text
        row.WidthOfAquifer = txtAquiferWidth.Text()
        row.WatershedArea = CDbl(txtDA.Text)
        row.HasGroundWater = chkGW.Checked()
        ' CInt rounds rather than truncates, so an ID of "12.6", which passes IsNumeric, is stored
        ' as 13.
        row.SupplierID = CInt(txtPWSID.Text)
        If Not String.IsNullOrEmpty(txtPALIS.Text) Then
            row.PalisCode = CInt(txtPALIS.Text)
        End If
        If Not String.IsNullOrEmpty(txtPWSSourceID.Text) Then
            row.FullPWSID = txtPWSSourceID.Text
        End If
        If Not String.IsNullOrEmpty(txtSpillway.Text) Then
            row.SpillwayElevation = txtSpillway.Text
        End If
        If Not String.IsNullOrEmpty(txtIntake.Text) Then
            row.LowestIntakeElevation = txtIntake.Text
        End If
        'add row to dataset table
        Me.FY3DataDataSet.tblMainReservoirTable.Rows.Add(row)
        ' update database
        Me.TblMainReservoirTableTableAdapter.Update(Me.FY3DataDataSet.tblMainReservoirTable)
        'get primary key for new water supplier and new reservoir
        Dim strName = txtResName.Text
        'Fill the table with the record containing the resname input (only one record should be returned)
        Me.TblMainReservoirTableTableAdapter.FillByResName(Me.FY3DataDataSet.tblMainReservoirTable, strName)
        'Determine if new water supplier was added.  If so, update database.  if not, do not update water supplier table
        If cboSupplierName.Text = "Add a new water supplier" Then
            row2 = Me.FY3DataDataSet.tblPublicWaterSuppliers.NewRow()
            row2.PublicWaterSupplierName = txtNewSupplierName.Text
            row2.PublicWaterSupplierID = CInt(txtPWSID.Text)
            If Not String.IsNullOrEmpty(txtaddress1.Text) Then
                row2.Address1 = txtaddress1.Text
            End If
            If Not String.IsNullOrEmpty(txtAddress2.Text) Then
                row2.Address2 = txtAddress2.Text
            End If
            If Not String.IsNullOrEmpty(txtTown.Text) Then
                row2.Town = txtTown.Text
            End If
            If Not String.IsNullOrEmpty(txtState.Text) Then
                row2.State = txtState.Text
            End If
            If Not String.IsNullOrEmpty(txtZIP.Text) Then
                row2.ZipCode = txtZIP.Text
            End If
            Me.FY3DataDataSet.tblPublicWaterSuppliers.Rows.Add(row2)
            ' Update sends only rows in the Added state, so the supplier rows loaded by the
            ' earlier Fill are not written back.
            Me.TblPublicWaterSuppliersTableAdapter.Update(Me.FY3DataDataSet.tblPublicWaterSuppliers)
        End If
        'Disable command button and enable other buttons
        btnAddRes.Enabled = False
        btnAddBathy.Enabled = True
        btnAddClimate.Enabled = True
        btnPUF.Enabled = True


    End Sub


    ''' <summary>
    ''' Validate commits pending control edits and EndEdit pushes the binding source's edit into the
    ''' dataset. Only then does UpdateAll write every changed table, so the order matters.
    ''' </summary>
    Private Sub TblMainReservoirTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblMainReservoirTableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub frmNewRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This line of code loads data into the 'FY3DataDataSet.tblWaterUse' table.
        Me.TblWaterUseTableAdapter.Fill(Me.FY3DataDataSet.tblWaterUse)

        'This line of code loads data into the 'FY3DataDataSet.tblPublicWaterSuppliers' table.
        Me.TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)


        ' Called after the supplier table is filled, but the helper fills the table again itself.
        PopulateSupplierComboBox(cboSupplierName)
    End Sub
    ''' <summary>
    ''' The parameter is untyped, so the Items calls are late-bound. Items are appended, so calling
    ''' this twice on the same combo repeats every entry.
    ''' </summary>
    Function PopulateSupplierComboBox(ByVal cbo)
        TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)
        Dim atble As DataTable = FY3DataDataSet.tblPublicWaterSuppliers
        Dim cbotxt As String = "Add a new water supplier"

        ' The sentinel entry goes first, and its text must match exactly the string compared in
        ' the save, cancel and selection handlers.
        cbo.items.add(cbotxt)
        For Each item In atble.Rows
            cbotxt = item.Item("PublicWaterSupplierName")
            cbo.items.add(cbotxt)
        Next
        Return (cbo)


    End Function

    ''' <summary>
    ''' Expects a header line followed by comma-separated rows of elevation, volume, surface area
    ''' and perimeter in contact. It holds at most 101 data rows, since the arrays run from index 0
    ''' to 100.
    ''' </summary>
    Private Sub btnAddBathy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddBathy.Click
        'reads in bathymetry table.  Assumes header information is provided
        'Open file
        Dim dlg As New OpenFileDialog()
        Dim strFileName As String
        Dim reader As System.IO.StreamReader
        Dim intRead As Integer
        Dim elevation() As Double = New Double(100) {}
        Dim volume() As Double = New Double(100) {}
        Dim area() As Double = New Double(100) {}
        Dim lincont() As Double = New Double(100) {}
        Dim strline As String
        Dim words() As String
        Dim brow As FY3DataDataSet.tblBathyHpsoInterpRow

        Try
            dlg.Title = "Select reservoir bathymetry file"
            Dim s As System.Windows.Forms.DialogResult = dlg.ShowDialog()
            ' Cancel jumps to the done label at the end of the sub. The Finally block still
            ' disposes the dialog before the jump.
            If s = Windows.Forms.DialogResult.Cancel Then
                GoTo done
            End If
            strFileName = dlg.FileName
        Finally
            If Not dlg Is Nothing Then
                dlg.Dispose()
            End If
        End Try
        ' The file is opened outside the Try blocks, so a failure to open it is not caught by the
        ' Catch below.
        Dim fs As New System.IO.FileStream(strFileName, IO.FileMode.Open, IO.FileAccess.Read)
        reader = New System.IO.StreamReader(fs)
        intRead = 0
        Try
            Do
                strline = reader.ReadLine()
                ' The first line read (intRead = 0) is the header and is skipped. Data line n is
                ' stored at index n − 1.
                If Not intRead = 0 Then
                    If Not strline Is Nothing Then
                        words = strline.Split(",")
                        ' Assigning a text field to a Double array converts it at once. A field
                        ' that cannot convert, or a row with fewer than four fields, raises an
                        ' error that the Catch turns into the generic read-error message.
                        elevation(intRead - 1) = words(0)
                        If Not String.IsNullOrEmpty(words(1)) Then
                            volume(intRead - 1) = words(1)
                        Else
                            MsgBox("Please make sure a volume is listed at each contour elevation", MsgBoxStyle.Exclamation, "Import Error")
                            Exit Sub
                        End If
                        If Not String.IsNullOrEmpty(words(2)) Then
                            area(intRead - 1) = words(2)
                        Else
                            MsgBox("Please make sure reservoir surface area is listed for each contour elevation", MsgBoxStyle.Exclamation, "Import Error")
                            Exit Sub
                        End If
                        If Not String.IsNullOrEmpty(words(3)) Then
                            lincont(intRead - 1) = words(3)
                        Else
                            MsgBox("Please enter the perimeter in contact with sand and gravel at each contour elevation", MsgBoxStyle.Exclamation, "Import Error")
                            Exit Sub
                        End If
                    Else
                        ' At end of file, intRead equals data rows + 1. For a header plus 3 rows,
                        ' intRead is 4, and the loops below cover indices 0 to 2. Leaving the Try
                        ' through GoTo still runs the Finally that closes the reader.
                        GoTo dovalidation
                    End If
                End If
                intRead = intRead + 1
            Loop Until strline Is Nothing
        Catch
            ' Also catches a file with more than 101 data rows, which overruns the arrays.
            MessageBox.Show("Error reading bathymetry file.  Please check file and try again.")
            Exit Sub
        Finally
            reader.Close()
        End Try
' A file with only a header, or an empty file, reaches here with intRead = 1. The loops then do
' nothing, and no rows are written before the button is disabled.
dovalidation:
        'data validation
        For i = 0 To intRead - 2
            'make sure values are numeric
            If Not IsNumeric(elevation(i)) Then
                MsgBox("Non-numeric elevation found at row " & i + 1 & ".  Please try again")
                Exit Sub
            End If
            If Not IsNumeric(volume(i)) Then
                MsgBox("non-numeric volume found at row " & i + 1 & ".  Please try again")
                Exit Sub
            End If
            If Not IsNumeric(area(i)) Then
                MsgBox("Non-numeric surface area found at row " & i + 1 & ".  Please try again")
                Exit Sub
            End If
            If Not IsNumeric(lincont(i)) Then
                MsgBox("Non-numeric value found for groundwater scaling factor at row " & i + 1 & ".  Please try again")
                Exit Sub
            End If
        Next
        ' Elevations must strictly increase. For 100, 105, 105 the test fails at i = 2, because
        ' 105 <= 105.
        For i = 1 To intRead - 2
            If elevation(i) <= elevation(i - 1) Then
                MsgBox("Contour data must be in increasing order.  Please sort data file and try again")
                Exit Sub
            End If
        Next
        'write data to db
        Dim strId As Integer
        ' The reservoir ID is read from txtResID, which must hold an integer, or CInt fails
        ' outside any Try.
        strId = CInt(txtResID.Text)
        For i = 0 To intRead - 2
            brow = Me.FY3DataDataSet.tblBathyHpsoInterp.NewRow()
            brow.Reservoir_ID = strId
            brow.Elevation_ft = elevation(i)
            brow.Volume_Mgal = volume(i)
            brow.Area_sqmi = area(i)
            brow.LInContact_ft = lincont(i)
            Me.FY3DataDataSet.tblBathyHpsoInterp.Rows.Add(brow)
        Next
        ' update database
        Me.TblBathyHpsoInterpTableAdapter.Update(Me.FY3DataDataSet.tblBathyHpsoInterp)
        btnAddBathy.Enabled = False
        ' btncontinue is enabled only once the bathymetry, climate and PUF steps have all disabled
        ' their buttons.
        If btnAddClimate.Enabled = False And btnAddBathy.Enabled = False And btnPUF.Enabled = False Then
            btncontinue.Enabled = True
        End If


        Exit Sub

' Reached only when the file dialog is cancelled.
done:

    End Sub

    Private Sub btncontinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncontinue.Click
        frmSelectAnalysis.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads a header plus exactly 16071 daily rows of date, precipitation, evaporation and
    ''' streamflow. 16071 is the day count from October 1, 1960 to September 30, 2004: 44 × 365 + 11
    ''' leap days.
    ''' </summary>
    Private Sub btnAddClimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddClimate.Click
        ProgressBar1.Visible = True
        ' The bar gains 10 per 1000 rows in each of three passes: 16 steps while reading and 17
        ' steps in each of the two uploads. That totals 500, which stays under the maximum of 800.
        ProgressBar1.Maximum = 800
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        ToolStripStatusLabel1.Text = "Validating data file"
        Application.DoEvents()
        Dim dlg As New OpenFileDialog()
        Dim strFileName As String
        Dim reader As System.IO.StreamReader
        Dim intRead As Integer
        Dim date1(16071) As Date
        Dim precip(16071) As Double
        Dim evap(16071) As Double
        Dim strline As String
        Dim words() As String
        Dim climrow As FY3DataDataSet.tblDailyClimateRow
        Dim flowrow As FY3DataDataSet.tblDailyStreamflowRow

        Dim flow(16071) As Double
        Try
            dlg.Title = "Select daily streamflow and climate data file"
            Dim s As System.Windows.Forms.DialogResult = dlg.ShowDialog()
            If s = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            strFileName = dlg.FileName
        Finally
            If Not dlg Is Nothing Then
                dlg.Dispose()
            End If
        End Try

        'Open file
        Dim fs As New System.IO.FileStream(strFileName, IO.FileMode.Open, IO.FileAccess.Read)
        reader = New System.IO.StreamReader(fs)
        intRead = 0
        Try
            ' After this loop ends normally, intRead is 16072, so the upload loops from 0 to
            ' intRead − 2 cover all 16071 rows. Lines after row 16071 are never read.
            For intRead = 0 To 16071
                strline = reader.ReadLine()
                If Not intRead = 0 Then
                    If Not strline Is Nothing Then
                        words = strline.Split(",")
                        If Not String.IsNullOrEmpty(words(0)) Then
                            date1(intRead - 1) = words(0)
                        Else
                            MsgBox("Input data missing in row " & intRead & ". Please try again")
                            Exit Sub
                        End If
                        If Not String.IsNullOrEmpty(words(1)) Then
                            precip(intRead - 1) = words(1)
                        Else
                            MsgBox("Precipitation data missing in row " & intRead & ". Please try again")
                            Exit Sub
                        End If
                        If Not String.IsNullOrEmpty(words(2)) Then
                            evap(intRead - 1) = words(2)
                        Else
                            MsgBox("Evaporation data missing in row " & intRead & ". Please try again")
                            Exit Sub
                        End If
                        If Not String.IsNullOrEmpty(words(3)) Then
                            flow(intRead - 1) = words(3)
                        Else
                            MsgBox(" streamflow data missing in row " & intRead & ". Please try again")
                            Exit Sub
                        End If
                    Else
                        ' A file that ends before 16071 data rows is rejected outright, with
                        ' nothing stored.
                        MsgBox("Daily precipitation, evaporation, and streamflow data must be entered for the entire simulation period, October 1, 1960 - September 30, 2004")
                        Exit Sub
                    End If
                    If Not IsDate(date1(intRead - 1)) Then
                        MsgBox("Please enter a date at line " & intRead)
                        Exit Sub
                    End If
                    If Not IsNumeric(precip(intRead - 1)) Then
                        MsgBox("Non-numeric value entered at line " & intRead)
                        Exit Sub
                    End If
                    If Not IsNumeric(evap(intRead - 1)) Then
                        MsgBox("Non-numeric value entered at line " & intRead)
                        Exit Sub
                    End If
                    If Not IsNumeric(flow(intRead - 1)) Then
                        MsgBox("Non-numeric value entered at line " & intRead)
                        Exit Sub
                    End If
                    'update progress bar
                    If intRead Mod 1000 = 0 Then ProgressBar1.Value = ProgressBar1.Value + 10
                End If
            Next

        Catch
            MessageBox.Show("Error reading daily data file.  Please check file and try again or press Cancel to exit.")
            Exit Sub
        Finally
            reader.Close()
        End Try


        'write data to db
        ' The form takes no clicks while the rows are written, so the import can neither start
        ' again nor be cancelled halfway.
        Me.Enabled = False
        ToolStripStatusLabel1.Text = "Uploading data"
        Application.DoEvents()
        Dim strId As Integer
        strId = CInt(txtResID.Text)

        ToolStripStatusLabel1.Text = "Uploading data - reading climate data"
        Application.DoEvents()

        ' Climate rows are added one at a time with DoEvents, then written in a single Update.
        ' Streamflow follows the same pattern against its own table.
        For i = 0 To intRead - 2
            climrow = Me.FY3DataDataSet.tblDailyClimate.NewRow()
            climrow.ReservoirID = strId
            ' The Date column is set by name rather than through a typed property.
            climrow("Date") = date1(i)
            climrow.Precip = precip(i)
            climrow.Evap = evap(i)
            Me.FY3DataDataSet.tblDailyClimate.Rows.Add(climrow)
            'update progress bar
            If i Mod 1000 = 0 Then ProgressBar1.Value = ProgressBar1.Value + 10
            ' DoEvents lets the status label and progress bar repaint during the long loops.
            Application.DoEvents()
        Next
        ' update database with climate data
        Me.TblDailyClimateTableAdapter.Update(Me.FY3DataDataSet.tblDailyClimate)

        ToolStripStatusLabel1.Text = "Uploading data - reading streamflow data"
        Application.DoEvents()

        For i = 0 To intRead - 2
            flowrow = Me.FY3DataDataSet.tblDailyStreamflow.NewRow()
            flowrow.ResID = strId
            flowrow("Date") = date1(i)
            flowrow.Streamflow = flow(i)
            Me.FY3DataDataSet.tblDailyStreamflow.Rows.Add(flowrow)
            'update progress bar
            If i Mod 1000 = 0 Then ProgressBar1.Value = ProgressBar1.Value + 10
            Application.DoEvents()
        Next
        ' update database
        Me.TblDailyStreamflowTableAdapter.Update(Me.FY3DataDataSet.tblDailyStreamflow)
        ' The form is re-enabled only after both tables have been written.
        Me.Enabled = True
        ' Disabling this button marks the climate and streamflow rows as stored, for both
        ' btncontinue and the cancel handler.
        btnAddClimate.Enabled = False
        If btnAddClimate.Enabled = False And btnAddBathy.Enabled = False And btnPUF.Enabled = False Then
            btncontinue.Enabled = True
        End If

        ' The progress bar and status label are reset so that a later step starts from zero.
        ProgressBar1.Value = 0
        ProgressBar1.Visible = False
        ToolStripStatusLabel1.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Passes the reservoir ID to the default instance of frmAddNewResPUF and disables this form
    ''' while it is open. This handler does not re-enable the form or btnPUF.
    ''' </summary>
    Private Sub btnPUF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPUF.Click
        Dim pid As Integer
        pid = CInt(txtResID.Text)
        frmAddNewResPUF.txtResID.Text = CStr(pid)
        frmAddNewResPUF.Show()
        Me.Enabled = False

    End Sub

    ''' <summary>
    ''' Enables the transmissivity, storage coefficient and aquifer width boxes only while the
    ''' groundwater box is checked.
    ''' </summary>
    Private Sub chkGW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGW.CheckedChanged
        If chkGW.Checked Then
            txtTransmissivity.Enabled = True
            txtStorCoefficient.Enabled = True
            txtAquiferWidth.Enabled = True
        ElseIf Not chkGW.Checked Then
            txtTransmissivity.Enabled = False
            txtStorCoefficient.Enabled = False
            txtAquiferWidth.Enabled = False
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    ''' <summary>
    ''' Rolls back whatever this form has stored and then returns to frmSelectAnalysis. A disabled
    ''' step button means that step's data is in the database.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'user wants to cancel process
        Dim pResID As Integer
        ' If btnAddRes is still enabled, no reservoir was saved. The later step buttons were never
        ' enabled by the save, so there is nothing to delete.
        If btnAddRes.Enabled = False Then
            'delete main reservoir db information
            pResID = CInt(txtResID.Text)
            ' DeleteQuery acts on the database directly. The Update after it pushes any pending
            ' changes held in the dataset table.
            Me.TblMainReservoirTableTableAdapter.DeleteQuery(pResID)
            Me.TblMainReservoirTableTableAdapter.Update(Me.FY3DataDataSet.tblMainReservoirTable)
            'check if new water supplier was added
            If cboSupplierName.Text = "Add a new water supplier" Then
                ' The new supplier row is deleted only while the combo still shows the sentinel
                ' entry, using the ID kept in txtPWSID.
                Dim sID As Integer
                sID = CInt(txtPWSID.Text())
                Me.TblPublicWaterSuppliersTableAdapter.DeleteQuery(sID)
                Me.TblPublicWaterSuppliersTableAdapter.Update(Me.FY3DataDataSet.tblPublicWaterSuppliers)
            End If
        Else
            'Main reservoir table was not initiated, so no step has stored anything
            frmSelectAnalysis.Show()
            Me.Close()
            Exit Sub
        End If
        ' Bathymetry, climate, streamflow and water-use rows are each deleted by reservoir ID, and
        ' only for steps whose buttons are disabled.
        If btnAddBathy.Enabled = False Then
            'enabled = false means data was entered and needs to be deleted if process is cancelled
            Me.TblBathyHpsoInterpTableAdapter.DeleteQuery(pResID)
            Me.TblBathyHpsoInterpTableAdapter.Update(Me.FY3DataDataSet.tblBathyHpsoInterp)
        End If
        If btnAddClimate.Enabled = False Then
            'enabled = false means data was entered and needs to be deleted if process is cancelled
            Me.TblDailyClimateTableAdapter.DeleteQuery(pResID)
            Me.TblDailyClimateTableAdapter.Update(Me.FY3DataDataSet.tblDailyClimate)
            Me.TblDailyStreamflowTableAdapter.DeleteQuery(pResID)
            Me.TblDailyStreamflowTableAdapter.Update(Me.FY3DataDataSet.tblDailyStreamflow)
        End If
        If btnPUF.Enabled = False Then
            'enabled = false means data was entered and needs to be deleted if process is cancelled
            Me.TblWaterUseTableAdapter.DeleteQuery(pResID)
            Me.TblWaterUseTableAdapter.Update(Me.FY3DataDataSet.tblWaterUse)
        End If

        frmSelectAnalysis.Show()
        Me.Close()

    End Sub


    ''' <summary>
    ''' The sentinel entry unlocks and clears the supplier detail boxes for a new supplier. Any
    ''' other name fills those boxes read-only from the stored supplier row.
    ''' </summary>
    Private Sub cboSupplierName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSupplierName.SelectedIndexChanged
        Dim atble As DataTable
        Dim pID As Double

        Dim pname As String = cboSupplierName.Text
        If pname = "Add a new water supplier" Then
            txtNewSupplierName.Enabled = True
            txtNewSupplierName.ReadOnly = False
            txtaddress1.Enabled = True
            txtaddress1.Text = ""
            txtaddress1.ReadOnly = False
            txtAddress2.Enabled = True
            txtAddress2.ReadOnly = False
            txtAddress2.Text = ""
            txtState.Enabled = True
            txtState.ReadOnly = False
            txtState.Text = ""
            txtTown.Enabled = True
            txtTown.ReadOnly = False
            txtTown.Text = ""
            txtZIP.Enabled = True
            txtZIP.ReadOnly = False
            txtZIP.Text = ""
            txtPWSID.Enabled = True
            txtPWSID.ReadOnly = False
            txtPWSID.Text = ""
        Else
            ' The supplier ID is looked up by the selected name and shown read-only, so it can
            ' only come from the database.
            pID = CDbl(TblPublicWaterSuppliersTableAdapter.ScalarQuerySupplierID(pname))
            txtNewSupplierName.Text = ""
            txtNewSupplierName.Enabled = False
            txtNewSupplierName.ReadOnly = True
            txtPWSID.Text = pID
            txtPWSID.ReadOnly = True
            txtPWSID.BackColor = Color.White
            ' The supplier table is refilled with the selected supplier's rows, and its first row
            ' supplies the address fields shown below.
            TblPublicWaterSuppliersTableAdapter.FillBySupplierID(Me.FY3DataDataSet.tblPublicWaterSuppliers, pID)
            atble = FY3DataDataSet.tblPublicWaterSuppliers
            ' Null address columns are shown as empty text rather than assigned directly to the
            ' text box.
            If atble.Rows(0).Item("address1") Is DBNull.Value Then
                txtaddress1.Text = ""
            Else
                txtaddress1.Text = atble.Rows(0).Item("address1")
            End If
            If atble.Rows(0).Item("address2") Is DBNull.Value Then
                txtAddress2.Text = ""
            Else
                txtAddress2.Text = atble.Rows(0).Item("address2")
            End If
            If atble.Rows(0).Item("Town") Is DBNull.Value Then
                txtTown.Text = ""
            Else
                txtTown.Text = atble.Rows(0).Item("Town")
            End If
            If atble.Rows(0).Item("State") Is DBNull.Value Then
                txtState.Text = ""
            Else
                txtState.Text = atble.Rows(0).Item("State")
            End If
            If atble.Rows(0).Item("ZipCode") Is DBNull.Value Then
                txtZIP.Text = ""
            Else
                txtZIP.Text = atble.Rows(0).Item("ZipCode")
            End If
            txtaddress1.ReadOnly = True
            txtAddress2.ReadOnly = True
            txtTown.ReadOnly = True
            txtState.ReadOnly = True
            txtZIP.ReadOnly = True
        End If
    End Sub


End Class
