Imports System.Reflection
Imports FirmYield3
Imports FirmYield3.FY3DataDataSetTableAdapters

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' What every test shares: a fresh database in a temporary folder, a timer that closes each message
''' box and records its text, answers each file dialog with the next queued path (Nothing cancels)
''' and hands any other modal form to the next queued action, reservoirs stored through the
''' program's own table adapters, and the closing of every form afterwards.
''' </summary>
Public MustInherit Class FormTest
    ''' <summary>
    ''' Message box texts in the order they appeared. Messages of exceptions thrown by queued dialog
    ''' actions are added here too. Tests compare the whole list against what they expect, so
    ''' callers clear it after a check they have already made.
    ''' </summary>
    Protected Messages As New List(Of String)
    ''' <summary>
    ''' One path per file dialog, taken in order. A Nothing entry cancels that dialog. Dequeue
    ''' throws on an empty queue, so every file dialog a test triggers needs an entry queued before
    ''' the click that opens it.
    ''' </summary>
    Protected Answers As New Queue(Of String)
    ''' <summary>
    ''' One action per modal form that is neither a message box nor a file dialog, taken in the
    ''' order the forms are met.
    ''' </summary>
    Protected Dialogs As New Queue(Of Action(Of Form))
    ''' <summary>
    ''' Holds the test's database and every file it writes. It is set up per test and deleted in
    ''' CloseAll.
    ''' </summary>
    Protected Folder As String
    ''' <summary>
    ''' Declared WithEvents so that Answer can handle its Tick. It is a Windows Forms timer, so its
    ''' ticks run on the UI thread whenever a message loop is pumping, including the loop of a modal
    ''' dialog a test has just opened.
    ''' </summary>
    Private WithEvents watcher As Timer

    ''' <summary>
    ''' Tests build expected export lines from this date and from Days. A full daily export has Days
    ''' + 1 lines: the header, then one line per day.
    ''' </summary>
    Public Shared ReadOnly FirstDay As Date = #10/1/1960#
    Public Const Days As Integer = 16071

    <SetUp>
    Public Sub StartFresh()
        ' A random folder name gives each test its own database, so rows stored by one test never
        ' reach another.
        Folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Folder)
        ' Connection strings that use the |DataDirectory| placeholder expand to this AppDomain
        ' value, so the program's data lands in the new folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        ' NUnit runs all tests of a fixture on one instance, so these collections are emptied
        ' here; otherwise entries left by a failed test would carry over into the next.
        Messages.Clear()
        Answers.Clear()
        Dialogs.Clear()
        ' Every 20 ms the open forms are scanned. A test that clicks a button which calls
        ' ShowDialog therefore gets its dialog answered inside that call, and the click returns.
        watcher = New Timer With {.Interval = 20}
        watcher.Start()
    End Sub

    <TearDown>
    Public Sub CloseAll()
        ' The timer goes first so that it cannot act on forms while they are being disposed.
        watcher.Dispose()
        ' The default form instances live in public fields of this object. Each one is disposed
        ' and its field set to Nothing, so the next test's first use of a default form builds a
        ' new instance instead of returning a disposed one.
        Dim forms As Object = Global.FirmYield3.My.MyProject.Forms
        For Each field As FieldInfo In forms.GetType().GetFields()
            Dim form As Form = TryCast(field.GetValue(forms), Form)
            If form IsNot Nothing Then form.Dispose()
            field.SetValue(forms, Nothing)
        Next
        ' This catches forms created with New, which the default-instance fields do not hold.
        ' ToList copies the collection because disposing a form removes it from OpenForms during
        ' the loop.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        ' Runs after all forms are disposed, and deletes the database together with every exported
        ' file.
        Directory.Delete(Folder, True)
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs) Handles watcher.Tick
        ' The list is copied because answering a form closes it, which changes OpenForms. Each
        ' form is handled as at most one of three kinds.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
            ' A form counts as a message box when its class has a non-public "msgbox_text" field,
            ' and as a file dialog's window when its non-public "owner" field holds a FileDialog.
            Dim text As FieldInfo = form.GetType().GetField("msgbox_text", flags)
            Dim owner As FieldInfo = form.GetType().GetField("owner", flags)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(form)))
                ' Setting DialogResult on a modal form closes it, so the code that showed the box
                ' continues as if OK had been pressed.
                form.DialogResult = DialogResult.OK
            ElseIf owner IsNot Nothing AndAlso TypeOf owner.GetValue(form) Is FileDialog Then
                Dim answer As String = Answers.Dequeue()
                If answer Is Nothing Then
                    form.DialogResult = DialogResult.Cancel
                Else
                    Dim dialog As FileDialog = CType(owner.GetValue(form), FileDialog)
                    dialog.FileName = answer
                    ' The dialog gets the queued path as its FileName and this non-public flag is
                    ' set before the form closes, so both are already in place when DialogResult
                    ' ends the dialog.
                    GetType(FileDialog).GetField("disable_form_closed_event", flags).SetValue(dialog, True)
                    form.DialogResult = DialogResult.OK
                End If
            ElseIf form.Modal AndAlso Dialogs.Count > 0 Then
                Dim act As Action(Of Form) = Dialogs.Dequeue()
                ' BeginInvoke lets this tick handler return before the action runs. Message boxes
                ' that the action's clicks open are then answered by later ticks.
                form.BeginInvoke(New Action(Sub()
                                                Try
                                                    act(form)
                                                Catch ex As Exception
                                                    Messages.Add(ex.Message)
                                                    form.DialogResult = DialogResult.Cancel
                                                End Try
                                            End Sub))
            End If
        Next
    End Sub

    ''' <summary>The open form of this type that was shown last.</summary>
    Protected Shared Function Shown(Of T As Form)() As T
        ' Hidden forms are skipped. Last throws when no visible form of type T is open.
        Return Application.OpenForms.OfType(Of T)().Last(Function(f) f.Visible)
    End Function

    Protected Function NewFile(ByVal name As String, ByVal lines As IEnumerable(Of String)) As String
        ' An existing file of that name in the test folder is overwritten.
        Dim file As String = Path.Combine(Folder, name)
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    ''' <summary>A daily file: a header, then date, precipitation, evaporation and streamflow for each day.</summary>
    Protected Function DailyFile(ByVal name As String, ByVal count As Integer, ByVal flow As Double) As String
        ' Fields are joined with "&", and "/" in the format is the culture's date separator. Under
        ' a culture using "/" and ".", count 2 with flow 1.5 gives the header, "10/1/1960,0,0,1.5"
        ' and "10/2/1960,0,0,1.5".
        Return NewFile(name, {"date,precip,evap,flow"}.Concat(
            Enumerable.Range(0, count).Select(Function(i) FirstDay.AddDays(i).ToString("M/d/yyyy") & ",0,0," & flow)))
    End Function

    Protected Shared Sub AddSupplier(ByVal id As Integer, ByVal name As String, Optional ByVal town As String = Nothing)
        ' Each call saves one new row through a fresh table and adapter. The ID is chosen by the
        ' caller, so a test can also give a reservoir a supplier ID that has no row.
        Dim table As New FY3DataDataSet.tblPublicWaterSuppliersDataTable
        Dim row As FY3DataDataSet.tblPublicWaterSuppliersRow = table.NewtblPublicWaterSuppliersRow()
        row.PublicWaterSupplierID = id
        row.PublicWaterSupplierName = name
        If town IsNot Nothing Then row.Town = town
        table.Rows.Add(row)
        Call New tblPublicWaterSuppliersTableAdapter().Update(table)
    End Sub

    ''' <summary>
    ''' Stores a reservoir with twelve water-use rows (factor 1, no release or other withdrawal), the
    ''' contours 100, 110 and 120 ft holding 0, half and all of the capacity, and 16071 days of
    ''' constant streamflow without precipitation or evaporation. Returns its Reservoir_ID.
    ''' </summary>
    Protected Shared Function AddReservoir(ByVal name As String, ByVal supplierID As Integer, ByVal capacity As Double, ByVal flow As Double,
                                           Optional ByVal area As Double = 0, Optional ByVal perimeter As Double = 1000,
                                           Optional ByVal groundwater As Boolean = False, Optional ByVal days As Integer = Days) As Integer
        ' One dataset carries all five tables. The main row is saved first because the child rows
        ' need the Reservoir_ID the database assigns to it.
        Dim data As New FY3DataDataSet
        Dim reservoir As FY3DataDataSet.tblMainReservoirTableRow = data.tblMainReservoirTable.NewtblMainReservoirTableRow()
        reservoir.ReservoirName = name
        reservoir.SupplierID = supplierID
        reservoir.UsableReservoirCapacity = capacity
        reservoir.WatershedArea = 10
        reservoir.HasGroundWater = groundwater
        ' With groundwater the aquifer values are 100, 0.2 and 50; without it all three are 0.
        ' SingleReservoirTests expects 100 and 50 back after the box is unchecked and checked
        ' again.
        reservoir.Transmissivity = If(groundwater, 100, 0)
        reservoir.StorageCoefficient = If(groundwater, 0.2, 0)
        reservoir.WidthOfAquifer = If(groundwater, 50, 0)
        data.tblMainReservoirTable.Rows.Add(reservoir)
        Dim main As New tblMainReservoirTableTableAdapter
        main.Update(data.tblMainReservoirTable)
        ' The new ID is found by name, so it is only certain to be this row's ID when no stored
        ' reservoir already has that name.
        Dim id As Integer = CInt(main.ScalarQueryGetResID(name))
        For month As Integer = 1 To 12
            ' The twelve factors of 1 add up to 12, which the system analysis demands of each
            ' reservoir.
            data.tblWaterUse.AddtblWaterUseRow(id, month, 1, 0, 0)
        Next
        Call New tblWaterUseTableAdapter().Update(data.tblWaterUse)
        For contour As Integer = 0 To 2
            Dim bathy As FY3DataDataSet.tblBathyHpsoInterpRow = data.tblBathyHpsoInterp.NewtblBathyHpsoInterpRow()
            bathy.Reservoir_ID = id
            bathy.Elevation_ft = 100 + 10 * contour
            ' The volume and area at contour c are that fraction, c / 2, of the full value. With
            ' capacity 100 and area 0.2 the rows are (100, 0, 0), (110, 50, 0.1) and (120, 100,
            ' 0.2); the bathymetry export test expects exactly these.
            bathy.Volume_Mgal = capacity * contour / 2
            bathy.Area_sqmi = area * contour / 2
            bathy.LInContact_ft = perimeter
            data.tblBathyHpsoInterp.Rows.Add(bathy)
        Next
        Call New tblBathyHpsoInterpTableAdapter().Update(data.tblBathyHpsoInterp)
        ' With days = 3 there are 3 climate rows and 3 streamflow rows, the two 3s in
        ' RemoveReservoirTests' count of 1 + 12 + 3 + 3 + 3. With days = 0 no daily rows are
        ' stored.
        For day As Integer = 0 To days - 1
            Dim climate As FY3DataDataSet.tblDailyClimateRow = data.tblDailyClimate.NewtblDailyClimateRow()
            climate.ReservoirID = id
            climate("Date") = FirstDay.AddDays(day)
            climate.Precip = 0
            climate.Evap = 0
            data.tblDailyClimate.Rows.Add(climate)
            Dim streamflow As FY3DataDataSet.tblDailyStreamflowRow = data.tblDailyStreamflow.NewtblDailyStreamflowRow()
            streamflow.ResID = id
            streamflow("Date") = FirstDay.AddDays(day)
            streamflow.Streamflow = flow
            data.tblDailyStreamflow.Rows.Add(streamflow)
        Next
        ' Each table is saved with one Update after the loop, not one call per row.
        Call New tblDailyClimateTableAdapter().Update(data.tblDailyClimate)
        Call New tblDailyStreamflowTableAdapter().Update(data.tblDailyStreamflow)
        Return id
    End Function

    ''' <summary>The next reservoir stored gets this Reservoir_ID, as after others were removed.</summary>
    Protected Shared Sub NumberReservoirsFrom(ByVal id As Integer)
        ' SQLite keeps the last AUTOINCREMENT value of each table in sqlite_sequence. Storing id -
        ' 1 makes the next inserted reservoir get id; for example, 101 stores 100. This is called
        ' before any reservoir is stored.
        Using connection = FY3TableAdapter.OpenConnection(),
            command As New Mono.Data.Sqlite.SqliteCommand("INSERT INTO sqlite_sequence (name, seq) VALUES ('tblMainReservoirTable', @p0)", connection)
            command.Parameters.AddWithValue("@p0", id - 1)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>How many rows of the table hold this value in the column.</summary>
    Protected Shared Function Count(ByVal table As String, ByVal column As String, ByVal value As Object) As Integer
        ' Only the value is passed as a parameter; the table and column names are pasted into the
        ' SQL. Passing the column "1" with the value 1 makes the condition 1 = 1, which counts
        ' every row of the table.
        Using connection = FY3TableAdapter.OpenConnection(),
            command As New Mono.Data.Sqlite.SqliteCommand("SELECT COUNT(*) FROM " & table & " WHERE " & column & " = @p0", connection)
            command.Parameters.AddWithValue("@p0", value)
            Return CInt(command.ExecuteScalar())
        End Using
    End Function
End Class
