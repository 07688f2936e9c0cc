''' <summary>
''' database.vb against the SQL Server stand-in (stubs/SqlServer), started here on a free loopback
''' port with a fresh database; My.Settings.RMA2000SQLAConnectionString points at it.
''' No test takes SaveDefaultParm(pt, tp)'s failing path: it shows a MessageBox.
''' </summary>
<TestFixture>
Public Class DatabaseTests
    Private server As Process
    ''' <summary>
    ''' The path is made once per fixture, handed to the server as its database, and deleted in
    ''' teardown.
    ''' </summary>
    Private dbFile As String = IO.Path.GetTempFileName()
    Private f As Form1

    <OneTimeSetUp>
    Public Sub StartStandIn()
        ' Binding to port 0 finds a free port. The listener is stopped at once so that the server
        ' process can take that port.
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        ' Four levels up from the test output directory is the folder that holds both stubs and
        ' src.
        Dim root = IO.Path.GetFullPath(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../.."))
        ' The schema file and --fresh give each run a new database. UseShellExecute False starts
        ' dotnet directly as a child process that teardown can kill.
        server = Process.Start(New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --db ""{2}"" --schema ""{3}"" --fresh --quiet",
            IO.Path.Combine(root, "stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll"), port, dbFile, IO.Path.Combine(root, "src/schema.sql"))) With {.UseShellExecute = False})
        ' Polls every 200 ms until a connection succeeds. The When filter lets the SocketException
        ' escape, failing the setup, once 30 seconds have passed or the server has exited.
        Dim deadline = Date.Now.AddSeconds(30)
        Do
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit Do
            Catch ex As Net.Sockets.SocketException When Date.Now < deadline AndAlso Not server.HasExited
                Thread.Sleep(200)
            End Try
        Loop
        ' Overwriting the setting in memory points every connection made by database.vb and by Sql
        ' at the port found above.
        Global.rs485.My.MySettings.Default("RMA2000SQLAConnectionString") = "Data Source=127.0.0.1," & port & ";Initial Catalog=RMA2000SQLA;User ID=sa;Password=x"
        ' One form instance serves all tests, and its text boxes carry the IDs that the database
        ' code reads.
        f = Form1.DefInstance
        f.TB_ProductID.Text = "7"
    End Sub

    <OneTimeTearDown>
    Public Sub StopStandIn()
        ' WaitForExit makes sure the server has ended before its database file is deleted.
        f.Dispose()
        server.Kill()
        server.WaitForExit()
        IO.File.Delete(dbFile)
    End Sub

    <SetUp>
    Public Sub ClearMessages()
        f.TB_ParmSetupError.Text = ""
        f.RTB_Error.Text = ""
    End Sub

    ''' <summary>Runs text with values as @p0, @p1...; returns the first row read, Nothing if none.</summary>
    Private Shared Function Sql(text As String, ParamArray values() As Object) As String()
        ' Every call opens its own connection. Values bind by position as @p0, @p1 and so on.
        Using conn As New SqlConnection(Global.rs485.My.MySettings.Default.RMA2000SQLAConnectionString), comm As New SqlCommand(text, conn)
            For i = 0 To values.Length - 1
                comm.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Using r = comm.ExecuteReader()
                ' Statements that return no rows, such as DELETE or INSERT, yield Nothing, which
                ' the callers ignore.
                If Not r.Read() Then Return Nothing
                ' Convert.ToString turns a NULL column into an empty string.
                Return Enumerable.Range(0, r.FieldCount).Select(Function(i) Convert.ToString(r(i))).ToArray()
            End Using
        End Using
    End Function

    <Test>
    Public Sub GetWorkOrdersFillsWorkordersNewestFirst()
        Sql("DELETE FROM pg_workorder; INSERT INTO pg_workorder (workorder_id, workorder, col26) VALUES (1, @p0, @p1), (2, @p2, NULL)", "W100", "end", "W200")
        GetWorkOrders()
        ' Two records give an upper bound of 2, so the array holds one row more than the records.
        ' Workorder_id 2 comes first, and index 26 of the second dimension holds col26.
        Assert.That(workorders.GetUpperBound(0), [Is].EqualTo(2))
        Assert.That({workorders(0, 0), workorders(0, 1), workorders(1, 1), workorders(1, 26)}, [Is].EqualTo({"2", "W200", "W100", "end"}))
    End Sub

    <Test>
    Public Sub GetProductsFillsProductsByPartNumberDescending()
        Sql("DELETE FROM Products; INSERT INTO Products (ProductID, ROIPartNumber, DefaultParmID, col26) VALUES (3, @p0, @p1, @p2), (4, @p3, NULL, NULL)", "PN-A", "3D", "end", "PN-B")
        GetProducts()
        Assert.That(products.GetUpperBound(0), [Is].EqualTo(2))
        ' PN-B sorts before PN-A, and column 2 holds the DefaultParmID.
        Assert.That({products(0, 1), products(1, 0), products(1, 2), products(1, 26)}, [Is].EqualTo({"PN-B", "3", "3D", "end"}))
    End Sub

    <Test>
    Public Sub GetAccuracyFillsAccuracy()
        Sql("DELETE FROM pg_accuracy; INSERT INTO pg_accuracy VALUES (1, @p0, @p1), (2, @p2, NULL)", "0.1%", "x", "0.25%")
        GetAccuracy()
        Assert.That(accuracy.GetUpperBound(0), [Is].EqualTo(2))
        Assert.That({accuracy(0, 1), accuracy(0, 2), accuracy(1, 0), accuracy(1, 1)}, [Is].EqualTo({"0.1%", "x", "2", "0.25%"}))
    End Sub

    <Test>
    Public Sub GetRangeTypeFillsRangeTypeById()
        Sql("DELETE FROM RangeType; INSERT INTO RangeType VALUES (9, @p0, NULL), (2, @p1, @p2)", "Level", "Pressure", "psi")
        GetRangeType()
        ' Rows go in as 9 then 2 but come back with 2 first, so the load orders by id. The same
        ' holds for pg_defaults below.
        Assert.That(RangeType.GetUpperBound(0), [Is].EqualTo(2))
        Assert.That({RangeType(0, 0), RangeType(0, 1), RangeType(0, 2), RangeType(1, 1)}, [Is].EqualTo({"2", "Pressure", "psi", "Level"}))
    End Sub

    <Test>
    Public Sub GetPGDefualtsFillsPgdefaultsById()
        Sql("DELETE FROM pg_defaults; INSERT INTO pg_defaults VALUES (5, @p0, NULL), (1, @p1, @p2)", "AUS", "NET", "n")
        GetPGDefualts()
        Assert.That(pgdefaults.GetUpperBound(0), [Is].EqualTo(2))
        Assert.That({pgdefaults(0, 0), pgdefaults(0, 1), pgdefaults(0, 2), pgdefaults(1, 1)}, [Is].EqualTo({"1", "NET", "n", "AUS"}))
    End Sub

    <Test>
    Public Sub GetDefaultParmLoadsDefaultAndHighAndReportsAMissingLow()
        Sql("DELETE FROM DefaultParm; INSERT INTO DefaultParm (DefaultParmID, hd1, hd104) VALUES ('1D', @p0, @p1), ('1H', @p2, NULL)", "d1", "d104", "h1")
        f.TB_DefaultID.Text = "1D" : f.TB_LowID.Text = "0" : f.TB_HighID.Text = "1H"
        ' GetDefaultParm returns 0 when the set is found and 1 when it is not. TB_LowID "0"
        ' matches no row.
        Assert.That({GetDefaultParm("D"), GetDefaultParm("L"), GetDefaultParm("H")}, [Is].EqualTo({0, 1, 0}))
        ' Index 0 holds the set ID and indexes 1 to 104 hold hd1 to hd104, 105 values in all as
        ' the message says. The NULL hd104 of 1H loads as an empty string.
        Assert.That({defaultparm(0), defaultparm(1), defaultparm(104), highparm(0), highparm(1), highparm(104)}, [Is].EqualTo({"1D", "d1", "d104", "1H", "h1", ""}))
        ' Each load appends one line, and the missing L set is reported both here and in
        ' RTB_Error.
        Assert.That(f.TB_ParmSetupError.Text, [Is].EqualTo("Loaded 1D 105" & vbCrLf & "Error L: No parm default for0" & vbCrLf & "Loaded 1H 105" & vbCrLf))
        Assert.That(f.RTB_Error.Text, Does.Contain("Error L: No parm default for0"))
    End Sub

    <Test>
    Public Sub GetDefaultParmShowsTheErrorOfARefusedStatement()
        f.TB_DefaultID.Text = "1D"
        ' Renaming the table makes the SELECT fail. Finally renames it back even if GetDefaultParm
        ' throws, so later tests still find the table.
        Sql("ALTER TABLE DefaultParm RENAME TO DefaultParmGone")
        Try
            GetDefaultParm("D")
        Finally
            Sql("ALTER TABLE DefaultParmGone RENAME TO DefaultParm")
        End Try
        ' The message holds the statement text, followed by the error the server returned.
        Assert.That(f.TB_ParmSetupError.Text, Does.StartWith("Error Updating Product " & vbCrLf & "SELECT * FROM DefaultParm WHERE DefaultParmID = @id" & vbCrLf).And.Contain("no such table: DefaultParm"))
    End Sub

    <Test>
    Public Sub SaveDefaultParmUpdatesAnExistingSet()
        Sql("DELETE FROM DefaultParm WHERE DefaultParmID = '2D'; INSERT INTO DefaultParm (DefaultParmID, hd1) VALUES ('2D', 'old')")
        f.TB_DefaultID.Text = "2D"
        defaultparm(1) = "new" : defaultparm(104) = "n104"
        ' Mode 0 with an ID that exists updates that row from defaultparm(1) to defaultparm(104).
        SaveDefaultParm("D", 0)
        Assert.That(Sql("SELECT hd1, hd104 FROM DefaultParm WHERE DefaultParmID = '2D'"), [Is].EqualTo({"new", "n104"}))
        Assert.That(f.TB_ParmSetupError.Text, [Is].EqualTo("Saved 2D" & vbCrLf))
    End Sub

    <Test>
    Public Sub SaveDefaultParmCreatesANewSetForIdZeroAndPointsTheProductAtIt()
        Sql("DELETE FROM DefaultParm WHERE DefaultParmID = '7L'; DELETE FROM Products; INSERT INTO Products (ProductID, ROIPartNumber) VALUES (7, 'PN-7'), (9, 'PN-9')")
        f.TB_LowID.Text = "0" : f.TB_ProductIDEdit.Text = "7"
        lowparm(1) = "l1" : lowparm(104) = "l104"
        ' With ID "0", a new set is created whose ID is TB_ProductIDEdit plus the type letter,
        ' here "7" & "L" = "7L". The LowParmID of product 7 is then set to it.
        SaveDefaultParm("L", 0)
        Assert.That(Sql("SELECT hd1, hd104 FROM DefaultParm WHERE DefaultParmID = '7L'"), [Is].EqualTo({"l1", "l104"}))
        Assert.That(Sql("SELECT LowParmID FROM Products WHERE ProductID = 7"), [Is].EqualTo({"7L"}))
        Assert.That(f.TB_ParmSetupError.Text, [Is].EqualTo("Created: 7L, 1" & vbCrLf & "Updated Product: 7L, 1" & vbCrLf))
        ' All three product lists are refilled from Products by part number, descending, so PN-9
        ' comes before PN-7.
        For Each cb In {f.CB_ProductEdit, f.CB_ProductCopy, f.CB_Products}
            Assert.That(cb.Items, [Is].EqualTo({"PN-9", "PN-7"}))
        Next
    End Sub

    <Test>
    Public Sub SaveDefaultParmCopiesTheSetToTheCopyProduct()
        ' INSERT OR IGNORE makes sure product 9 exists whether or not the earlier test ran.
        Sql("DELETE FROM DefaultParm WHERE DefaultParmID = '9H'; INSERT OR IGNORE INTO Products (ProductID, ROIPartNumber) VALUES (9, 'PN-9')")
        f.TB_HighID.Text = "1H" : f.TB_ProductIDCopy.Text = "9"
        highparm(1) = "c1" : highparm(104) = "c104"
        ' Mode 1 saves highparm under TB_ProductIDCopy plus the letter, "9H", rather than under
        ' TB_HighID. It then points the HighParmID of product 9 at that set.
        SaveDefaultParm("H", 1)
        Assert.That(Sql("SELECT hd1, hd104 FROM DefaultParm WHERE DefaultParmID = '9H'"), [Is].EqualTo({"c1", "c104"}))
        Assert.That(Sql("SELECT HighParmID FROM Products WHERE ProductID = 9"), [Is].EqualTo({"9H"}))
    End Sub

    <Test>
    Public Sub SaveDefaultParmSavesASerialSetWithTheReadings()
        ' Mode 2 takes the product and work order IDs from column 0 of the rows selected in
        ' CB_Products and CB_WorkOrders, here row 0.
        ReDim workorders(1, 26) : workorders(0, 0) = "42"
        ReDim products(1, 26) : products(0, 0) = "7"
        f.CB_WorkOrders.Items.Add("W42") : f.CB_WorkOrders.SelectedIndex = 0
        f.CB_Products.Items.Clear() : f.CB_Products.Items.Add("PN-7") : f.CB_Products.SelectedIndex = 0
        ' Columns 1 to 3 of the first grid row land in top_dist, bot_dist and tempc.
        f.DGV_InputReg.Rows.Clear() : f.DGV_InputReg.Rows.Add("Sensor 1", "12.5", "3.25", "21.0")
        f.TB_SernumSave.Text = "SN-1" : f.TB_DefaultID.Text = "1D"
        serialparm(1) = "s1" : serialparm(104) = "s104"
        SaveDefaultParm("D", 2)
        Assert.That(Sql("SELECT Product_ID, workorder_id, top_dist, bot_dist, tempc, hd1, hd104 FROM SerialParm WHERE serialnum = 'SN-1'"),
                    [Is].EqualTo({"7", "42", "12.5", "3.25", "21.0", "s1", "s104"}))
        ' The serial save reports in RTB_Error, not in TB_ParmSetupError.
        Assert.That(f.RTB_Error.Text, [Is].EqualTo("Saved: SN-1" & vbCrLf))
    End Sub

    <Test>
    Public Sub CleardefaultsZeroesOneSet()
        defaultparm(3) = "x" : lowparm(3) = "y"
        ' Only the named set is reset: all 105 defaultparm entries become "0", and lowparm keeps
        ' its value.
        cleardefaults("D")
        Assert.That(defaultparm.Take(105), [Is].All.EqualTo("0"))
        Assert.That(lowparm(3), [Is].EqualTo("y"))
    End Sub

    <Test>
    Public Sub SaveDefaultParmDpaStoresASetUnderTheDefaultIDThatGetDefaultParmDpReads()
        Sql("DELETE FROM DefaultParm WHERE DefaultParmID = '88'")
        ReDim products(1, 26) : products(0, 0) = "7"
        f.TB_DefaultID.Text = "88"
        defaultparm(76) = "kept"
        ' The array overload stores its items as hd1, hd2 and hd3 under TB_DefaultID. Hd4 was not
        ' given and reads back as empty.
        SaveDefaultParm({"a", "b", "c"})
        Assert.That(Sql("SELECT hd1, hd2, hd3, hd4 FROM DefaultParm WHERE DefaultParmID = '88'"), [Is].EqualTo({"a", "b", "c", ""}))
        ' The integer overload loads the set into defaultparm but leaves index 76 untouched, while
        ' index 75 comes back empty.
        GetDefaultParm(88)
        Assert.That({defaultparm(0), defaultparm(3), defaultparm(75), defaultparm(76)}, [Is].EqualTo({"88", "c", "", "kept"}))
        ' A second set under the same ID is refused, and that is shown.
        SaveDefaultParm({"d"})
        ' The refused insert is reported, and the stored row keeps "a".
        Assert.That(f.TB_ParmSetupError.Text, Does.StartWith("Error Saving to SQL database: " & vbCrLf))
        Assert.That(Sql("SELECT hd1 FROM DefaultParm WHERE DefaultParmID = '88'"), [Is].EqualTo({"a"}))
    End Sub
End Class
