Imports System.Data.SqlClient

''' <summary>
''' Holds shared string tables that are loaded from the SQL Server database named in My.Settings,
''' plus routines that load and save parameter sets. Each routine opens its own connection and
''' closes it in a Finally block. Failures are appended as text to Form1 text boxes instead of being
''' rethrown.
''' </summary>
Module database

    ''' <summary>
    ''' Each row holds one Products row, with columns 0 to 26 stored as strings. GetProducts
    ''' re-dimensions this array to the row count plus one. SaveDefaultParm reads column 0 of the
    ''' row at CB_Products.SelectedIndex as the product id.
    ''' </summary>
    Public products(5000, 26) As String
    Public parmtype As Integer
    ''' <summary>
    ''' Each row holds one pg_workorder row, with columns 0 to 26. Rows are kept in descending
    ''' workorder order, because SaveDefaultParm uses CB_WorkOrders.SelectedIndex directly as the
    ''' row index and takes column 0 as the work order id.
    ''' </summary>
    Public workorders(5000, 26) As String
    ''' <summary>
    ''' Columns 0 to 2 of pg_accuracy, one row per table row. GetAccuracy replaces the whole array.
    ''' </summary>
    Public accuracy(16, 2) As String
    ''' <summary>
    ''' Columns 0 to 2 of RangeType, ordered by RangerTypeID ascending. GetRangeType replaces the
    ''' whole array.
    ''' </summary>
    Public RangeType(59, 2) As String
    ''' <summary>
    ''' Columns 0 to 2 of pg_defaults, ordered by default_ID ascending. GetPGDefualts replaces the
    ''' whole array.
    ''' </summary>
    Public pgdefaults(4, 2) As String
    ''' <summary>
    ''' One DefaultParm row. Index 0 receives the first column read, and indexes 1 to 104 are sent
    ''' to the save queries as hd1 to hd104. Index 105 is neither loaded nor saved here.
    ''' </summary>
    Public defaultparm(105) As String
    Public lowparm(105) As String
    Public highparm(105) As String
    ''' <summary>
    ''' Values for a single serial number. Only indexes 1 to 104 are read, by the serial save path
    ''' of SaveDefaultParm, where they become hd1 to hd104.
    ''' </summary>
    Public serialparm(105) As String
    Public productold(120, 55) As String


    ''' <summary>
    ''' Loads all of pg_workorder in two passes on one connection. The first pass counts the rows
    ''' and the second fills the array. Example: 3 rows gives ReDim(3, 26), so rows 0 to 2 are
    ''' filled and row 3 stays Nothing. An empty table leaves the count at 0, which gives a single
    ''' empty row.
    ''' </summary>
    Public Sub GetWorkOrders()

        Dim wordercount As Integer

        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString
        Dim Dbclient As New SqlConnection(sConnection)

        'Open SQL data connection.
        Dbclient.Open()
        ' The connection is opened before Try. A failure to open therefore reaches the caller and
        ' is not logged to RTB_Error.
        Try


            Dim comm As New SqlCommand("SELECT * FROM pg_workorder ", Dbclient)
            Dim reader As SqlDataReader = comm.ExecuteReader
            If reader.HasRows Then
                wordercount = 0
                While reader.Read()


                    wordercount += 1


                End While

            End If
            reader.Close()


            ' ReDim without Preserve discards whatever the previous load left in the array.
            ReDim workorders(wordercount, 26)
            Dim comm2 As New SqlCommand("SELECT * FROM pg_workorder ORDER BY [workorder] DESC", Dbclient)


            Dim reader2 As SqlDataReader = comm2.ExecuteReader
            If reader2.HasRows Then
                wordercount = 0
                While reader2.Read()
                    ' Columns are read by ordinal, so the table must have at least 27 columns. If
                    ' it has fewer, the exception stops the load and leaves the rows already
                    ' copied in place.
                    For i As Integer = 0 To (26)


                        ' Convert.ToString turns DBNull into an empty string, so no cell ends up
                        ' as DBNull.
                        workorders(wordercount, i) = Convert.ToString(reader2(i))

                    Next
                    wordercount += 1
                End While

            End If

            reader2.Close()

        Catch ex As Exception
            ' The error is appended to the existing log, and the array stays at whatever point the
            ' load reached.
            Form1.DefInstance.RTB_Error.Text = Form1.DefInstance.RTB_Error.Text & "Error: Loading work orders" & vbCrLf & ex.Message & vbCrLf
        Finally

            ' Runs on success and on failure, so the connection is always released.
            Dbclient.Close()
            Dbclient.Dispose()


        End Try

    End Sub
    ''' <summary>
    ''' Loads the Products table in the same two-pass way as GetWorkOrders. The second pass is
    ''' ordered by ROIPartNumber descending, and that order fixes which row each list index maps to.
    ''' </summary>
    Public Sub GetProducts()

        Dim productcount As Integer

        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString
        Dim Dbclient As New SqlConnection(sConnection)

        'Open SQL data connection.
        Dbclient.Open()
        Try


            Dim comm As New SqlCommand("SELECT * FROM Products ", Dbclient)
            Dim reader As SqlDataReader = comm.ExecuteReader
            If reader.HasRows Then
                productcount = 0
                While reader.Read()


                    productcount += 1


                End While

            End If
            reader.Close()


            ' The count plus one rows, because the ReDim bound is an upper index and not a size.
            ReDim products(productcount, 26)
            Dim comm2 As New SqlCommand("SELECT * FROM Products  ORDER BY [ROIPartNumber] DESC", Dbclient)


            Dim reader2 As SqlDataReader = comm2.ExecuteReader
            If reader2.HasRows Then
                productcount = 0
                While reader2.Read()
                    For i As Integer = 0 To (26)


                        products(productcount, i) = Convert.ToString(reader2(i))

                    Next
                    productcount += 1
                End While

            End If

            reader2.Close()

        Catch ex As Exception
            Form1.DefInstance.RTB_Error.Text = Form1.DefInstance.RTB_Error.Text & "Error: Loading products" & vbCrLf & ex.Message & vbCrLf
        Finally

            Dbclient.Close()
            Dbclient.Dispose()


        End Try

    End Sub
    ''' <summary>
    ''' Integer overload. It loads the DefaultParm row whose id equals dp into defaultparm. The id
    ''' is joined into the query text inside quotes rather than passed as a parameter. If several
    ''' rows match, the last one read wins.
    ''' </summary>
    Public Sub GetDefaultParm(ByVal dp As Integer)
        Dim Parmcount As Integer
        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString

        Dim Dbclient As New SqlConnection(sConnection)
        Dim comm As SqlCommand
        Dim reader As SqlDataReader

        Dbclient.Open()
        Try

            comm = New SqlCommand("SELECT * FROM DefaultParm WHERE DefaultParmID = '" & dp & "'", Dbclient)
            reader = comm.ExecuteReader

            If reader.HasRows Then
                Parmcount = 0
                While reader.Read()

                    ' Only columns 0 to 75 are copied. Indexes 76 to 104 keep whatever values they
                    ' held before.
                    For i As Integer = 0 To (75)

                        defaultparm(i) = Convert.ToString(reader(i))
                    Next
                End While

            End If
            reader.Close()
        Catch ex As Exception
            Form1.DefInstance.RTB_Error.Text = Form1.DefInstance.RTB_Error.Text & "Error: Loading " & dp & vbCrLf & ex.Message & vbCrLf
        Finally
            Dbclient.Close()
            Dbclient.Dispose()
        End Try
    End Sub
    Public Sub SaveDefaultParm(ByVal dpa() As String)
        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString
        Dim sqlstr As String
        Dim Dbclient As New SqlConnection(sConnection)
        Dim comm As SqlCommand
        Dbclient.Open()
        sqlstr = ("INSERT INTO DefaultParm (DefaultParmID")
        For i = 0 To dpa.GetUpperBound(0)
            sqlstr = sqlstr & ",hd" & (i + 1)
        Next
        sqlstr = sqlstr & ") values (@id"
        For i = 0 To dpa.GetUpperBound(0)
            sqlstr = sqlstr & ",@hd" & (i + 1)
        Next
        sqlstr &= ")"
        Try
            comm = New SqlCommand(sqlstr, Dbclient)
            comm.Parameters.AddWithValue("@id", Form1.DefInstance.TB_DefaultID.Text)
            For i = 0 To dpa.GetUpperBound(0)
                ' A Nothing element is sent as an empty string, so every named placeholder gets a
                ' value.
                comm.Parameters.AddWithValue("@hd" & (i + 1), If(dpa(i), ""))
            Next
            comm.ExecuteNonQuery()

        Catch ex As Exception
            ' Errors from this save go to the parameter setup log, not to RTB_Error.
            Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error Saving to SQL database: " & vbCrLf & ex.Message & vbCrLf
        Finally
            Dbclient.Close()
            Dbclient.Dispose()

        End Try


    End Sub
    ''' <summary>
    ''' Counts the pg_accuracy rows and then loads columns 0 to 2 of each one. No ORDER BY is given,
    ''' so row order is whatever the server returns.
    ''' </summary>
    Public Sub GetAccuracy()

        Dim acount As Integer

        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString

        Dim Dbclient As New SqlConnection(sConnection)
        Dim comm As SqlCommand
        Dim comm2 As SqlCommand
        Dim reader As SqlDataReader
        Dim reader2 As SqlDataReader
        Dim i1 As Integer
        Dbclient.Open()
        Try

            comm = New SqlCommand("SELECT * FROM pg_accuracy ", Dbclient)
            reader = comm.ExecuteReader
            If reader.HasRows Then
                acount = 0
                While reader.Read()
                    acount += 1

                End While

            End If
            reader.Close()
            i1 = 2
            ' i1 is the upper column index, so each row holds 3 values.
            ReDim accuracy(acount, i1)
            comm2 = New SqlCommand("SELECT * FROM pg_accuracy ", Dbclient)
            reader2 = comm2.ExecuteReader
            If reader2.HasRows Then
                acount = 0

                While reader2.Read()
                    For i As Integer = 0 To (i1)
                        accuracy(acount, i) = Convert.ToString(reader2(i))

                    Next
                    acount += 1
                End While

            End If
            reader2.Close()
        Catch ex As Exception
            Form1.DefInstance.RTB_Error.Text = Form1.DefInstance.RTB_Error.Text & "Error: Loading accuracy" & vbCrLf & ex.Message & vbCrLf
        Finally
            Dbclient.Close()
            Dbclient.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads RangeType with the same count-then-fill pattern as the other loaders. Rows are ordered
    ''' by RangerTypeID, so index 0 holds the lowest id.
    ''' </summary>
    Public Sub GetRangeType()

        Dim rcount As Integer

        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString

        Dim Dbclient As New SqlConnection(sConnection)
        Dim comm As SqlCommand
        Dim comm2 As SqlCommand
        Dim reader As SqlDataReader
        Dim reader2 As SqlDataReader
        Dim i1 As Integer

        Dbclient.Open()
        Try

            comm = New SqlCommand("SELECT * FROM RangeType ", Dbclient)
            reader = comm.ExecuteReader
            If reader.HasRows Then
                rcount = 0
                While reader.Read()

                    rcount += 1

                End While

            End If
            reader.Close()
            i1 = 2
            ReDim RangeType(rcount, i1)
            comm2 = New SqlCommand("SELECT * FROM RangeType ORDER BY RangerTypeID ASC", Dbclient)
            reader2 = comm2.ExecuteReader
            If reader2.HasRows Then
                rcount = 0
                While reader2.Read()

                    For i As Integer = 0 To (i1)
                        RangeType(rcount, i) = Convert.ToString(reader2(i))

                    Next
                    rcount += 1
                End While

            End If
            reader2.Close()
        Catch ex As Exception
            Form1.DefInstance.RTB_Error.Text = Form1.DefInstance.RTB_Error.Text & "Error: Loading range types" & vbCrLf & ex.Message & vbCrLf
        Finally
            Dbclient.Close()
            Dbclient.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads pg_defaults with the count-then-fill pattern, ordered by default_ID ascending, into
    ''' pgdefaults columns 0 to 2.
    ''' </summary>
    Public Sub GetPGDefualts()

        Dim pgcount As Integer

        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString

        Dim Dbclient As New SqlConnection(sConnection)
        Dim comm As SqlCommand
        Dim comm2 As SqlCommand
        Dim reader As SqlDataReader
        Dim reader2 As SqlDataReader
        Dim i1 As Integer

        Dbclient.Open()
        Try

            comm = New SqlCommand("SELECT * FROM pg_defaults ", Dbclient)
            reader = comm.ExecuteReader
            If reader.HasRows Then
                pgcount = 0
                While reader.Read()

                    pgcount += 1

                End While

            End If
            reader.Close()
            i1 = 2
            ReDim pgdefaults(pgcount, i1)
            comm2 = New SqlCommand("SELECT * FROM pg_defaults ORDER BY default_ID ASC", Dbclient)
            reader2 = comm2.ExecuteReader
            If reader2.HasRows Then
                pgcount = 0
                While reader2.Read()
                    For i As Integer = 0 To (i1)
                        pgdefaults(pgcount, i) = Convert.ToString(reader2(i))

                    Next
                    pgcount += 1
                End While

            End If
            reader2.Close()
        Catch ex As Exception
            Form1.DefInstance.RTB_Error.Text = Form1.DefInstance.RTB_Error.Text & "Error: Loading defaults" & vbCrLf & ex.Message & vbCrLf
        Finally
            Dbclient.Close()
            Dbclient.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Sets indexes 0 to 104 of the array chosen by pt to "0": D for defaultparm, L for lowparm, H
    ''' for highparm. Any other letter changes nothing, and serialparm is never touched.
    ''' </summary>
    Public Function cleardefaults(ByVal pt As String)

        For i As Integer = 0 To (104)

            If pt = "D" Then defaultparm(i) = "0"
            If pt = "L" Then lowparm(i) = "0"
            If pt = "H" Then highparm(i) = "0"
        Next

    End Function
    ''' <summary>
    ''' String overload. The letter pt picks both the form text box that supplies the id and the
    ''' array that receives the row. It returns 1 only when the id is "0". Every other path,
    ''' including a missing row or an SQL error, returns 0.
    ''' </summary>
    Public Function GetDefaultParm(ByVal pt As String) As Integer

        Dim Parmcount As Integer
        ' The integer 0 converts to the string "0". That is the value that means no set is
        ' assigned, and it is also what an unknown pt leaves here.
        Dim defaultid As String = 0
        If pt = "D" Then defaultid = Form1.DefInstance.TB_DefaultID.Text
        If pt = "L" Then defaultid = Form1.DefInstance.TB_LowID.Text
        If pt = "H" Then defaultid = Form1.DefInstance.TB_HighID.Text

        If defaultid = "0" Then
            Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error " & pt & ": No parm default for" & defaultid & vbCrLf
            Form1.DefInstance.RTB_Error.Text = Form1.DefInstance.RTB_Error.Text & "Error " & pt & ": No parm default for" & defaultid & vbCrLf
            Return 1
        End If

        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString

        Dim Dbclient As New SqlConnection(sConnection)
        Dim sqlstr As String
        Dim comm As SqlCommand

        Dim reader As SqlDataReader

        Dbclient.Open()
        Try
            sqlstr = "SELECT * FROM DefaultParm WHERE DefaultParmID = @id"
            comm = New SqlCommand(sqlstr, Dbclient)
            comm.Parameters.AddWithValue("@id", defaultid)
            reader = comm.ExecuteReader
            If reader.HasRows Then

                While reader.Read()

                    ' Columns 0 to 104 are copied. Because the inserts list DefaultParmID first
                    ' and then hd1 to hd104, index i holds hd i for every i from 1 up. When the
                    ' loop finishes, Parmcount is 105, and that is the count printed in the Loaded
                    ' message.
                    For Parmcount = 0 To (104)
                        If pt = "D" Then defaultparm(Parmcount) = Convert.ToString(reader(Parmcount))
                        If pt = "L" Then lowparm(Parmcount) = Convert.ToString(reader(Parmcount))
                        If pt = "H" Then highparm(Parmcount) = Convert.ToString(reader(Parmcount))
                    Next
                End While
                Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Loaded " & defaultid & " " & Parmcount & vbCrLf

            Else
                Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error: Loading " & defaultid & vbCrLf & sqlstr & vbCrLf
                ' Unlike the other messages, this one replaces the RTB_Error text instead of
                ' appending to it.
                Form1.DefInstance.RTB_Error.Text = "Error: Loading " & defaultid & vbCrLf & sqlstr & vbCrLf
            End If
            reader.Close()

        Catch ex As SqlException
            ' Only SqlException is caught here. Any other exception passes to the caller, with the
            ' connection still closed by Finally.
            Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error Updating Product " & vbCrLf & sqlstr & vbCrLf & ex.Message & vbCrLf
        Finally
            Dbclient.Close()
            Dbclient.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' pt picks the set (D, L or H), and tp picks the action: 0 edits, 1 copies, 2 saves serial
    ''' values. The chosen mode becomes newparm: 0 updates an existing set, 1 inserts a new set and
    ''' links it to a product, 2 inserts a SerialParm row.
    ''' </summary>
    Public Sub SaveDefaultParm(ByVal pt As String, ByVal tp As Integer)
        Dim sqlstr As String

        Dim sConnection As String = My.Settings.RMA2000SQLAConnectionString
        Dim defaultid As String = 0
        Dim newparm As Integer = 0


        Dim Dbclient As New SqlConnection(sConnection)
        Dim comm As SqlCommand
        Dim comm2 As SqlCommand
        Dim comm3 As SqlCommand

        Dim copyIndex As Integer
        Dim Sqlstr2 As String
        Dim editIndex As Integer
        If pt = "D" Then
            defaultid = Form1.DefInstance.TB_DefaultID.Text
            ' Convert.ToInt32 runs here, outside Try. If TB_ProductID does not hold an integer,
            ' the call throws before any database work starts.
            Sqlstr2 = "UPDATE Products SET DefaultParmID = '" & Form1.DefInstance.TB_Product_Model.Text & "' WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductID.Text) & "'"
        End If
        If pt = "L" Then
            defaultid = Form1.DefInstance.TB_LowID.Text
            Sqlstr2 = "UPDATE Products SET LowParmID = '" & Form1.DefInstance.TB_Product_Model.Text & "' WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductID.Text) & "'"
        End If
        If pt = "H" Then
            defaultid = Form1.DefInstance.TB_HighID.Text
            Sqlstr2 = "UPDATE Products SET HighParmID = '" & Form1.DefInstance.TB_Product_Model.Text & "' WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductID.Text) & "'"
        End If
        ' An id of "0" means the product has no set yet. A new id is formed from the edited
        ' product id plus the letter. Example: product 17 with pt "L" gives "17L".
        If defaultid = "0" Then
            defaultid = Form1.DefInstance.TB_ProductIDEdit.Text & pt
            newparm = 1
        End If
        'tp 0 = edit, 1 = copy
        If tp = 1 Then
            ' Copying always creates a new set named after the target product, even when an id was
            ' already present.
            defaultid = Form1.DefInstance.TB_ProductIDCopy.Text & pt
            newparm = 1
        End If
        If tp = 2 Then
            ' This assignment comes after the other checks, so tp 2 takes priority over a new-set
            ' decision made above.
            newparm = 2

        End If

        Dbclient.Open()
        Try
            'edit parm
            If newparm = 0 Then

                ' The id is set to its own value, so only hd1 to hd104 actually change in the
                ' matching row.
                sqlstr = "UPDATE DefaultParm SET DefaultParmID = @id"

                For i = 1 To 104

                    If pt = "D" OrElse pt = "L" OrElse pt = "H" Then sqlstr &= ",hd" & i & " = @hd" & i
                Next
                sqlstr &= " WHERE DefaultParmID = @id"
                comm2 = New SqlCommand(sqlstr, Dbclient)
                comm2.Parameters.AddWithValue("@id", defaultid)
                ' Index 0 of the array is not sent. Indexes 1 to 104 line up with the placeholders
                ' @hd1 to @hd104 that were added to the text above.
                For i = 1 To 104
                    If pt = "D" Then comm2.Parameters.AddWithValue("@hd" & i, If(defaultparm(i), ""))
                    If pt = "L" Then comm2.Parameters.AddWithValue("@hd" & i, If(lowparm(i), ""))
                    If pt = "H" Then comm2.Parameters.AddWithValue("@hd" & i, If(highparm(i), ""))
                Next


                Dim result As Integer
                result = comm2.ExecuteNonQuery()
                ' ExecuteNonQuery returns the number of rows affected. Zero means no DefaultParm
                ' row had this id.
                If result > 0 Then
                    Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Saved " & defaultid & vbCrLf

                Else
                    Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error: Saving " & defaultid & vbCrLf
                End If
            Else
                ' Builds an insert with DefaultParmID followed by all 104 hd columns. The
                ' placeholders are added only for a D, L or H letter.
                If newparm = 1 Then
                    'create parm
                    sqlstr = ("INSERT INTO DefaultParm (DefaultParmID")
                    For i = 1 To 104
                        sqlstr = sqlstr & ",hd" & (i)
                    Next
                    sqlstr = sqlstr & ") values (@id"
                    For i = 1 To 104
                        If pt = "D" OrElse pt = "L" OrElse pt = "H" Then sqlstr = sqlstr & ",@hd" & i
                    Next
                    sqlstr &= ")"
                    comm = New SqlCommand(sqlstr, Dbclient)
                    comm.Parameters.AddWithValue("@id", defaultid)
                    For i = 1 To 104
                        If pt = "D" Then comm.Parameters.AddWithValue("@hd" & i, If(defaultparm(i), ""))
                        If pt = "L" Then comm.Parameters.AddWithValue("@hd" & i, If(lowparm(i), ""))
                        If pt = "H" Then comm.Parameters.AddWithValue("@hd" & i, If(highparm(i), ""))
                    Next


                    Dim result As Integer
                    result = comm.ExecuteNonQuery()
                    If result > 0 Then
                        Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Created: " & defaultid & ", " & result & vbCrLf
                        ' A separate Try, so a failure while linking the product is reported on
                        ' its own and the Created message above still stands.
                        Try
                            If tp = 1 Then
                                ' When copying, the target product row is named by
                                ' TB_ProductIDCopy. The column set to the new id depends on pt.
                                If pt = "D" Then Sqlstr2 = "UPDATE Products SET DefaultParmID = @parmid WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductIDCopy.Text) & "'"
                                If pt = "L" Then Sqlstr2 = "UPDATE Products SET LowParmID = @parmid WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductIDCopy.Text) & "'"
                                If pt = "H" Then Sqlstr2 = "UPDATE Products SET HighParmID = @parmid WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductIDCopy.Text) & "'"
                            Else
                                ' For a new set created during an edit, the product row comes from
                                ' TB_ProductIDEdit instead.
                                If pt = "D" Then Sqlstr2 = "UPDATE Products SET DefaultParmID = @parmid WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductIDEdit.Text) & "'"
                                If pt = "L" Then Sqlstr2 = "UPDATE Products SET LowParmID = @parmid WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductIDEdit.Text) & "'"
                                If pt = "H" Then Sqlstr2 = "UPDATE Products SET HighParmID = @parmid WHERE ProductID = '" & Convert.ToInt32(Form1.DefInstance.TB_ProductIDEdit.Text) & "'"

                            End If
                            comm3 = New SqlCommand(Sqlstr2, Dbclient)
                            comm3.Parameters.AddWithValue("@parmid", defaultid)
                            result = comm3.ExecuteNonQuery()
                            If result > 0 Then
                                Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Updated Product: " & defaultid & ", " & result & vbCrLf
                                ' Now load the product and set forms accordingly

                                copyIndex = Form1.DefInstance.CB_ProductCopy.SelectedIndex
                                ' Both combo box selections are captured before Form1.LoadProduct
                                ' and written back after it. This puts the same positions back
                                ' after the reload.
                                editIndex = Form1.DefInstance.CB_ProductEdit.SelectedIndex
                                'fool reload
                                Form1.DefInstance.LoadProduct()
                                Form1.DefInstance.CB_ProductCopy.SelectedIndex = copyIndex
                                Form1.DefInstance.CB_ProductEdit.SelectedIndex = editIndex


                            Else
                                Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error Updated Product: " & Sqlstr2 & ", " & result & " !!!" & vbCrLf
                            End If
                        Catch ex As SqlException
                            Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error Updating Product " & vbCrLf & Sqlstr2 & vbCrLf & ex.Message & vbCrLf
                        End Try
                    Else
                        Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error Creating: " & defaultid & ", " & result & " !!!" & vbCrLf
                    End If

                Else
                    ' Saves one serial number's values together with the product and work order
                    ' chosen in the combo boxes.
                    If newparm = 2 Then
                        'save serial params
                        Dim warorderid As Integer = CInt(workorders(Form1.DefInstance.CB_WorkOrders.SelectedIndex, 0))
                        ' CInt throws if that array cell is empty or not numeric. Such an error is
                        ' not a SqlException, so it passes to the caller.
                        Dim pid As Integer = CInt(products(Form1.DefInstance.CB_Products.SelectedIndex, 0))
                        Dim sernum As String = Form1.DefInstance.TB_SernumSave.Text
                        ' Now() stores local machine time.
                        Dim dated As DateTime = Now()

                        sqlstr = ("INSERT INTO SerialParm (Product_ID,serialnum,workorder_id,datedone,top_dist,bot_dist,tempc")
                        For i = 1 To 104
                            sqlstr = sqlstr & ",hd" & (i)
                        Next
                        sqlstr = sqlstr & ") values (@pid,@sernum,@workorder,@dated,@top,@bot,@tempc"
                        For i = 1 To 104
                            sqlstr = sqlstr & ",@hd" & (i)
                        Next
                        sqlstr &= ")"
                        comm = New SqlCommand(sqlstr, Dbclient)
                        comm.Parameters.AddWithValue("@pid", pid)
                        comm.Parameters.AddWithValue("@sernum", sernum)
                        comm.Parameters.AddWithValue("@workorder", warorderid)
                        comm.Parameters.AddWithValue("@dated", dated)
                        ' Top distance, bottom distance and temperature come from cells 1, 2 and 3
                        ' of the first grid row.
                        comm.Parameters.AddWithValue("@top", Convert.ToString(Form1.DefInstance.DGV_InputReg.Rows(0).Cells(1).Value))
                        comm.Parameters.AddWithValue("@bot", Convert.ToString(Form1.DefInstance.DGV_InputReg.Rows(0).Cells(2).Value))
                        comm.Parameters.AddWithValue("@tempc", Convert.ToString(Form1.DefInstance.DGV_InputReg.Rows(0).Cells(3).Value))
                        For i = 1 To 104
                            ' Only serialparm indexes 1 to 104 are saved, in step with hd1 to
                            ' hd104.
                            comm.Parameters.AddWithValue("@hd" & i, If(serialparm(i), ""))
                        Next
                        Dim result As Integer
                        result = comm.ExecuteNonQuery()
                        If result > 0 Then
                            ' Overwrites RTB_Error. Nothing is written if no row was inserted.
                            Form1.DefInstance.RTB_Error.Text = "Saved: " & sernum & vbCrLf
                        End If

                    End If
                End If
            End If
        Catch ex As SqlException
            ' SQL errors raised by the update, insert or serial paths are shown in a message box
            ' and also appended to the setup log.
            MessageBox.Show(ex.Message, "Insert Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Form1.DefInstance.TB_ParmSetupError.Text = Form1.DefInstance.TB_ParmSetupError.Text & "Error Saving to SQL database: " & vbCrLf & ex.Message & vbCrLf
        Finally
            Dbclient.Close()
            Dbclient.Dispose()
        End Try


    End Sub
End Module
