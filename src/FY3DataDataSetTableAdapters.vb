Imports Mono.Data.Sqlite

Namespace FY3DataDataSetTableAdapters

    ''' <summary>
    ''' What every table adapter shares: the connection to FY3Data.db, the fills, the scalar and
    ''' delete queries, and Update. Every value reaches SQLite as a parameter.
    ''' </summary>
    Public MustInherit Class FY3TableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Exact name of the table in both SQLite and the data set, because UpdateAll looks up the
        ''' DataTable by this name and every generated statement uses it as is.
        ''' </summary>
        Friend ReadOnly TableName As String
        ''' <summary>
        ''' Column that finds changed and deleted rows in Update. When it is Nothing, Update issues
        ''' only INSERTs for that table.
        ''' </summary>
        Private ReadOnly keyColumn As String
        ''' <summary>
        ''' SQL text placed after ORDER BY in every fill. It may list several columns, such as
        ''' "ResID, Month", or SQLite's built-in rowid.
        ''' </summary>
        Private ReadOnly orderBy As String
        ''' <summary>
        ''' True by default, so each fill replaces the table's rows instead of adding to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        ''' <summary>
        ''' Table, key and order arrive as fixed strings from each subclass and are pasted into SQL
        ''' text, unlike the values, which go as parameters.
        ''' </summary>
        Protected Sub New(ByVal tableName As String, ByVal keyColumn As String, ByVal orderBy As String)
            Me.TableName = tableName
            Me.keyColumn = keyColumn
            Me.orderBy = orderBy
        End Sub

        ''' <summary>
        ''' When False, rows already in the DataTable stay and the fill adds the query's rows to
        ''' them.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return _clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                _clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Opens FY3Data.db, where |DataDirectory| is the AppDomain's "DataDirectory" or else the
        ''' program's folder. A database without tables gets the schema FY3Data.sql first.
        ''' </summary>
        Friend Shared Function OpenConnection() As SqliteConnection
            ' Each call opens its own connection, and the caller must dispose it. Every caller
            ' here does so with Using, so no connection outlives one query or one Update.
            Dim connection As New SqliteConnection(My.Settings.FY3DataConnectionString)
            connection.Open()
            ' sqlite_master lists every table, index and view, so a count of zero means a new,
            ' empty database file.
            Using check As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master", connection)
                ' Any existing object skips the script, so the schema runs once per database file
                ' and is never reapplied to a partly built one.
                If CLng(check.ExecuteScalar()) = 0 Then
                    ' The script is read from the embedded resource "FY3Data.sql", and its whole
                    ' text runs as a single command.
                    Using reader As New IO.StreamReader(GetType(FY3TableAdapter).Assembly.GetManifestResourceStream("FY3Data.sql")), _
                        schema As New SqliteCommand(reader.ReadToEnd(), connection)
                        schema.ExecuteNonQuery()
                    End Using
                End If
            End Using
            Return connection
        End Function

        Private Shared Function NewCommand(ByVal connection As SqliteConnection, ByVal sql As String, ByVal values() As Object) As SqliteCommand
            Dim command As New SqliteCommand(sql, connection)
            ' An empty array adds no parameters, which suits SQL that has no placeholders.
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return command
        End Function

        ''' <summary>Fills the table with the rows that match the condition, in the adapter's order.</summary>
        Protected Function FillWhere(ByVal dataTable As DataTable, ByVal condition As String, ByVal ParamArray values() As Object) As Integer
            ' Clearing happens before the connection opens, so if opening or the query throws, the
            ' table is left empty.
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' For tblWaterUse with ResID = 5 this runs "SELECT * FROM tblWaterUse WHERE ResID =
            ' @p0 ORDER BY ResID, Month" with @p0 = 5.
            Using connection As SqliteConnection = OpenConnection(), _
                command As SqliteCommand = NewCommand(connection, "SELECT * FROM " & TableName & condition & " ORDER BY " & orderBy, values), _
                adapter As New SqliteDataAdapter(command)
                ' Returns the number of rows the query supplied to the table.
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            ' No condition, so this loads the whole table in the adapter's order.
            Return FillWhere(dataTable, "")
        End Function

        ''' <summary>The first column of the first row, or Nothing when no row matches or it is null.</summary>
        Protected Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using connection As SqliteConnection = OpenConnection(), command As SqliteCommand = NewCommand(connection, sql, values)
                ' ExecuteScalar gives Nothing when no row matches.
                Dim result As Object = command.ExecuteScalar()
                ' A NULL column comes back as DBNull. It is turned into Nothing, so callers see
                ' Nothing both for a missing row and for a null value.
                If result Is DBNull.Value Then
                    Return Nothing
                End If
                Return result
            End Using
        End Function

        ''' <summary>Deletes the rows whose column holds the value and returns how many went.</summary>
        Protected Function DeleteWhere(ByVal column As String, ByVal value As Object) As Integer
            Using connection As SqliteConnection = OpenConnection(), _
                command As SqliteCommand = NewCommand(connection, "DELETE FROM " & TableName & " WHERE " & column & " = @p0", New Object() {value})
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' Writes the table's added, changed and deleted rows in one transaction and accepts them.
        ''' The database numbers autoincrement keys itself; changed and deleted rows are found by key.
        ''' </summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            ' Autoincrement columns are left out of every statement, so INSERT lets SQLite number
            ' them and UPDATE never sets them.
            Dim columns As New List(Of DataColumn)
            For Each column As DataColumn In dataTable.Columns
                If Not column.AutoIncrement Then columns.Add(column)
            Next
            ' For columns A and B this builds "[A], [B]", "@p0, @p1" and "[A] = @p0, [B] = @p1".
            ' The brackets allow names such as Date and Month.
            Dim names As String = String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "]"))
            Dim marks As String = String.Join(", ", columns.Select(Function(c, i) "@p" & i))
            Dim sets As String = String.Join(", ", columns.Select(Function(c, i) "[" & c.ColumnName & "] = @p" & i))
            ' Sum of the rows affected by all statements. For example, two inserts and one update
            ' that each hit one row give 3.
            Dim count As Integer = 0
            ' One transaction per table. If any command throws, Commit and AcceptChanges are
            ' skipped, so the DataTable keeps its pending changes.
            Using connection As SqliteConnection = OpenConnection(), transaction As SqliteTransaction = connection.BeginTransaction()
                ' Deleted rows are still in Rows until AcceptChanges, which is why they can be
                ' found here. Unchanged rows match no branch and are skipped.
                For Each row As DataRow In dataTable.Rows
                    Dim sql As String = Nothing
                    Dim values As New List(Of Object)
                    If row.RowState = DataRowState.Added Then
                        ' The key the database assigns is not copied back into the new row.
                        sql = "INSERT INTO " & TableName & " (" & names & ") VALUES (" & marks & ")"
                    ElseIf row.RowState = DataRowState.Modified AndAlso keyColumn IsNot Nothing Then
                        ' The key placeholder comes after the column placeholders. With columns A
                        ' and B the SQL is "WHERE key = @p2", and the key's value is added last.
                        sql = "UPDATE " & TableName & " SET " & sets & " WHERE " & keyColumn & " = @p" & columns.Count
                    ElseIf row.RowState = DataRowState.Deleted AndAlso keyColumn IsNot Nothing Then
                        ' Only the key goes in values for a deleted row, so it binds to @p0.
                        sql = "DELETE FROM " & TableName & " WHERE " & keyColumn & " = @p0"
                    End If
                    If sql IsNot Nothing Then
                        ' The current values of a deleted row cannot be read, so only the original
                        ' key is taken below.
                        If row.RowState <> DataRowState.Deleted Then
                            values.AddRange(columns.Select(Function(c) row(c)))
                        End If
                        If row.RowState <> DataRowState.Added Then
                            ' The original key is used so that an UPDATE that changes a
                            ' non-autoincrement key still finds the stored row.
                            values.Add(row(keyColumn, DataRowVersion.Original))
                        End If
                        Using command As SqliteCommand = NewCommand(connection, sql, values.ToArray())
                            command.Transaction = transaction
                            count += command.ExecuteNonQuery()
                        End Using
                    End If
                Next
                ' Commit runs only after every statement succeeded.
                transaction.Commit()
            End Using
            ' Runs after the commit. Deleted rows leave the table and the rest become Unchanged,
            ' including modified or deleted rows that were skipped because keyColumn is Nothing.
            dataTable.AcceptChanges()
            Return count
        End Function
    End Class

    Public Class tblMainReservoirTableTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Keyed by Reservoir_ID, so edited reservoir rows can be updated and deleted through
            ' Update.
            MyBase.New("tblMainReservoirTable", "Reservoir_ID", "Reservoir_ID")
        End Sub

        ''' <summary>
        ''' Reservoir_ID is the key, so this loads at most one row.
        ''' </summary>
        Public Function FillByResID(ByVal dataTable As FY3DataDataSet.tblMainReservoirTableDataTable, ByVal Reservoir_ID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE Reservoir_ID = @p0", Reservoir_ID)
        End Function

        Public Function FillByResName(ByVal dataTable As FY3DataDataSet.tblMainReservoirTableDataTable, ByVal ReservoirName As String) As Integer
            Return FillWhere(dataTable, " WHERE ReservoirName = @p0", ReservoirName)
        End Function

        Public Function FillBySupplierID(ByVal dataTable As FY3DataDataSet.tblMainReservoirTableDataTable, ByVal SupplierID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE SupplierID = @p0", SupplierID)
        End Function

        ''' <summary>
        ''' Returns Nothing when no reservoir has that name, and the first match when several do.
        ''' </summary>
        Public Function ScalarQueryGetResID(ByVal ReservoirName As String) As Object
            Return Scalar("SELECT Reservoir_ID FROM tblMainReservoirTable WHERE ReservoirName = @p0", ReservoirName)
        End Function

        Public Function ScalarQueryT(ByVal Reservoir_ID As Integer) As Object
            Return Scalar("SELECT Transmissivity FROM tblMainReservoirTable WHERE Reservoir_ID = @p0", Reservoir_ID)
        End Function

        Public Function ScalarQueryS(ByVal Reservoir_ID As Integer) As Object
            Return Scalar("SELECT StorageCoefficient FROM tblMainReservoirTable WHERE Reservoir_ID = @p0", Reservoir_ID)
        End Function

        Public Function ScalarQueryA(ByVal Reservoir_ID As Integer) As Object
            Return Scalar("SELECT WidthOfAquifer FROM tblMainReservoirTable WHERE Reservoir_ID = @p0", Reservoir_ID)
        End Function

        ''' <summary>
        ''' COUNT always returns a number, 0 when the supplier has no reservoirs, so this never
        ''' gives Nothing.
        ''' </summary>
        Public Function ScalarQueryCountResByPWSID(ByVal SupplierID As Integer) As Object
            Return Scalar("SELECT COUNT(*) FROM tblMainReservoirTable WHERE SupplierID = @p0", SupplierID)
        End Function

        ''' <summary>
        ''' Deletes only the reservoir row itself. Rows for it in other tables go through their own
        ''' adapters' DeleteQuery.
        ''' </summary>
        Public Function DeleteQuery(ByVal Reservoir_ID As Integer) As Integer
            Return DeleteWhere("Reservoir_ID", Reservoir_ID)
        End Function
    End Class

    Public Class tblPublicWaterSuppliersTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Finds edited rows by PWS_ID, while the queries below select by
            ' PublicWaterSupplierID.
            MyBase.New("tblPublicWaterSuppliers", "PWS_ID", "PWS_ID")
        End Sub

        Public Function FillBySupplierID(ByVal dataTable As FY3DataDataSet.tblPublicWaterSuppliersDataTable, ByVal PublicWaterSupplierID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE PublicWaterSupplierID = @p0", PublicWaterSupplierID)
        End Function

        Public Function ScalarQuerySupplierID(ByVal PublicWaterSupplierName As String) As Object
            Return Scalar("SELECT PublicWaterSupplierID FROM tblPublicWaterSuppliers WHERE PublicWaterSupplierName = @p0", PublicWaterSupplierName)
        End Function

        Public Function ScalarQuerySupplierName(ByVal PublicWaterSupplierID As Integer) As Object
            Return Scalar("SELECT PublicWaterSupplierName FROM tblPublicWaterSuppliers WHERE PublicWaterSupplierID = @p0", PublicWaterSupplierID)
        End Function

        ''' <summary>
        ''' Deletes by PublicWaterSupplierID, not by the PWS_ID key that Update uses.
        ''' </summary>
        Public Function DeleteQuery(ByVal PublicWaterSupplierID As Integer) As Integer
            Return DeleteWhere("PublicWaterSupplierID", PublicWaterSupplierID)
        End Function
    End Class

    Public Class tblWaterUseTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Rows are keyed by ID and come back grouped by reservoir, with months in ascending
            ' order.
            MyBase.New("tblWaterUse", "ID", "ResID, Month")
        End Sub

        Public Function FillByResID(ByVal dataTable As FY3DataDataSet.tblWaterUseDataTable, ByVal ResID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE ResID = @p0", ResID)
        End Function

        ''' <summary>
        ''' One value per reservoir and month. Gives Nothing if that month has no row or its factor
        ''' is null.
        ''' </summary>
        Public Function PeakUsageFactorQuery(ByVal ResID As Integer, ByVal Month As Integer) As Object
            Return Scalar("SELECT PeakUsageFactor FROM tblWaterUse WHERE ResID = @p0 AND Month = @p1", ResID, Month)
        End Function

        Public Function ReleaseQuery(ByVal ResID As Integer, ByVal Month As Integer) As Object
            Return Scalar("SELECT Release_Mgal FROM tblWaterUse WHERE ResID = @p0 AND Month = @p1", ResID, Month)
        End Function

        Public Function OtherWdQuery(ByVal ResID As Integer, ByVal Month As Integer) As Object
            Return Scalar("SELECT OtherWd_Mgal FROM tblWaterUse WHERE ResID = @p0 AND Month = @p1", ResID, Month)
        End Function

        ''' <summary>
        ''' Removes every month stored for the reservoir in one statement.
        ''' </summary>
        Public Function DeleteQuery(ByVal ResID As Integer) As Integer
            Return DeleteWhere("ResID", ResID)
        End Function
    End Class

    Public Class tblBathyHpsoInterpTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' No key column, so Update writes only added rows. Edits and deletions made in the
            ' DataTable are accepted without reaching the database.
            MyBase.New("tblBathyHpsoInterp", Nothing, "Reservoir_ID, Elevation_ft")
        End Sub

        Public Function FillByResID(ByVal dataTable As FY3DataDataSet.tblBathyHpsoInterpDataTable, ByVal Reservoir_ID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE Reservoir_ID = @p0", Reservoir_ID)
        End Function

        Public Function CountRowsbyResID(ByVal Reservoir_ID As Integer) As Object
            ' Counts the interpolated elevation rows stored for a reservoir, and gives 0 when
            ' there are none.
            Return Scalar("SELECT COUNT(*) FROM tblBathyHpsoInterp WHERE Reservoir_ID = @p0", Reservoir_ID)
        End Function

        Public Function GetMaxVolume(ByVal Reservoir_ID As Integer) As Object
            ' MAX over no rows is NULL, so a reservoir with no rows yields Nothing rather than 0.
            Return Scalar("SELECT MAX(Volume_Mgal) FROM tblBathyHpsoInterp WHERE Reservoir_ID = @p0", Reservoir_ID)
        End Function

        Public Function DeleteQuery(ByVal Reservoir_ID As Integer) As Integer
            Return DeleteWhere("Reservoir_ID", Reservoir_ID)
        End Function
    End Class

    Public Class tblDailyClimateTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Daily rows come back in date order within each reservoir.
            MyBase.New("tblDailyClimate", "ClimateTblID", "ReservoirID, Date")
        End Sub

        Public Function FillByResID(ByVal dataTable As FY3DataDataSet.tblDailyClimateDataTable, ByVal ReservoirID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE ReservoirID = @p0", ReservoirID)
        End Function

        ''' <summary>
        ''' Deletes by ReservoirID, the column name this table uses, rather than ResID.
        ''' </summary>
        Public Function DeleteQuery(ByVal ReservoirID As Integer) As Integer
            Return DeleteWhere("ReservoirID", ReservoirID)
        End Function
    End Class

    Public Class tblDailyStreamflowTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            MyBase.New("tblDailyStreamflow", "FlowtblID", "ResID, Date")
        End Sub

        Public Function FillByResID(ByVal dataTable As FY3DataDataSet.tblDailyStreamflowDataTable, ByVal ResID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE ResID = @p0", ResID)
        End Function

        Public Function DeleteQuery(ByVal ResID As Integer) As Integer
            Return DeleteWhere("ResID", ResID)
        End Function
    End Class

    Public Class tblSYEBasinCharacteristicsTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Rows are keyed and ordered by SYEID, but FillByResID filters on Reservoir_ID.
            MyBase.New("tblSYEBasinCharacteristics", "SYEID", "SYEID")
        End Sub

        Public Function FillByResID(ByVal dataTable As FY3DataDataSet.tblSYEBasinCharacteristicsDataTable, ByVal Reservoir_ID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE Reservoir_ID = @p0", Reservoir_ID)
        End Function
    End Class

    Public Class tblDillaStQTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Only Fill and Update are available, and Fill returns rows in Date order.
            MyBase.New("tblDillaStQ", "ID", "Date")
        End Sub
    End Class

    Public Class tblTempConfigurationTableTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Ordered by SQLite's built-in rowid. With no key, Update only inserts.
            MyBase.New("tblTempConfigurationTable", Nothing, "rowid")
        End Sub
    End Class

    Public Class tblTempWUTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Same pattern: rowid order and inserts only.
            MyBase.New("tblTempWU", Nothing, "rowid")
        End Sub
    End Class

    Public Class tblTempSimOptionsTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Same pattern: rowid order and inserts only.
            MyBase.New("tblTempSimOptions", Nothing, "rowid")
        End Sub
    End Class

    Public Class tblTempResInfoTableAdapter
        Inherits FY3TableAdapter

        Public Sub New()
            ' Same pattern: rowid order and inserts only.
            MyBase.New("tblTempResInfo", Nothing, "rowid")
        End Sub
    End Class

    ''' <summary>Holds the adapters that a form sets and updates their tables together.</summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ''' <summary>
        ''' Holds the chosen value, which UpdateAll below does not consult.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property tblBathyHpsoInterpTableAdapter As tblBathyHpsoInterpTableAdapter
        Public Property tblDailyClimateTableAdapter As tblDailyClimateTableAdapter
        Public Property tblDailyStreamflowTableAdapter As tblDailyStreamflowTableAdapter
        Public Property tblMainReservoirTableTableAdapter As tblMainReservoirTableTableAdapter
        Public Property tblPublicWaterSuppliersTableAdapter As tblPublicWaterSuppliersTableAdapter
        Public Property tblWaterUseTableAdapter As tblWaterUseTableAdapter
        Public Property tblSYEBasinCharacteristicsTableAdapter As tblSYEBasinCharacteristicsTableAdapter
        Public Property tblDillaStQTableAdapter As tblDillaStQTableAdapter
        Public Property tblTempConfigurationTableTableAdapter As tblTempConfigurationTableTableAdapter
        Public Property tblTempWUTableAdapter As tblTempWUTableAdapter
        Public Property tblTempSimOptionsTableAdapter As tblTempSimOptionsTableAdapter
        Public Property tblTempResInfoTableAdapter As tblTempResInfoTableAdapter

        ''' <summary>Updates the table of each adapter that is set and returns the rows written.</summary>
        Public Function UpdateAll(ByVal dataSet As FY3DataDataSet) As Integer
            Dim count As Integer = 0
            ' Tables are written in this array's order: suppliers, then reservoirs, then the
            ' tables that hold rows per reservoir. Each Update commits on its own, so an exception
            ' stops the loop with earlier tables already saved.
            For Each adapter As FY3TableAdapter In New FY3TableAdapter() {tblPublicWaterSuppliersTableAdapter, tblMainReservoirTableTableAdapter, _
                tblWaterUseTableAdapter, tblBathyHpsoInterpTableAdapter, tblDailyClimateTableAdapter, tblDailyStreamflowTableAdapter, _
                tblSYEBasinCharacteristicsTableAdapter, tblDillaStQTableAdapter, tblTempConfigurationTableTableAdapter, _
                tblTempWUTableAdapter, tblTempSimOptionsTableAdapter, tblTempResInfoTableAdapter}
                ' Adapters that are not set are skipped, so their tables' changes stay pending.
                If adapter IsNot Nothing Then
                    ' Finds the data set's table by the adapter's TableName, so the DataTable must
                    ' carry that exact name.
                    count += adapter.Update(dataSet.Tables(adapter.TableName))
                End If
            Next
            ' Total rows affected across all tables written.
            Return count
        End Function
    End Class

End Namespace
