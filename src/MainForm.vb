' Imports procedure data from Access files into three SQL Server tables, driven by a single
' button. On load the form builds a SQL Server connection string from four one-line files and then
' repeats a login dialog. The import handler then checks or creates Proc_InstInfo, Proc_TestInfo
' and Proc_QRef, and refuses to run if Proc_QRef already holds rows. It loads the procedure index
' from Qref.mdb on a worker thread, then reads one PROC<number>.mdb file per indexed number,
' trying a chain of table adapters for older layouts whenever a Fill throws. Progress, skips and
' failures go to a timestamped text log through WriteLog, and the worker reports back through the
' qrefloaded and qrefloadfailed flags that the UI thread polls.
Imports System.IO
Imports System.Threading
Imports System.Data.SqlClient
''' <summary>
''' All work except the Qref.mdb load runs on the UI thread. The table adapters and datasets are
''' form members, so a connection string set for one procedure stays in place until the next
''' procedure overwrites it, and filled tables stay in memory after the handler returns.
''' </summary>
Public Class MainForm

    ''' <summary>
    ''' Appends one line to the text file at filepath, first creating its folder and an empty file
    ''' when the file is absent. Each call opens and closes the file through Using blocks, so every
    ''' line is written out before the import moves on, and the log stays readable even if the run
    ''' stops part way.
    ''' </summary>
    Private Sub WriteLog(ByVal message As String, ByVal filepath As String)
        ' Only the first message of a new log reaches this branch; later calls find the file and
        ' go straight to the append.
        If File.Exists(filepath) = False Then
            Dim dirpath = Path.GetDirectoryName(filepath)
            If Directory.Exists(dirpath) = False Then
                Directory.CreateDirectory(dirpath)
            End If
            ' Creates an empty file and closes it at once; the append below then opens it again.
            Using sw As StreamWriter = File.CreateText(filepath)
            End Using
        End If

        ' AppendText writes after the existing content, so earlier lines from the same run are
        ' kept.
        Using sw As StreamWriter = File.AppendText(filepath)
            sw.WriteLine(message)
        End Using
    End Sub


    ''' <summary>
    ''' Runs the whole import in this order: log the start, check or create the SQL tables, require
    ''' an empty Proc_QRef, locate and load Qref.mdb, then make one pass over the index rows. Each
    ''' early exit puts back the default cursor before showing its message. The import button is
    ''' disabled at the start, which also keeps a second click from re-entering this handler while
    ''' DoEvents pumps messages in the wait loop and the row loop.
    ''' </summary>
    Private Sub btnImportProcedures_Click(sender As Object, e As EventArgs) Handles btnImportProcedures.Click
        ' Log files go to a fixed folder on drive C, and the start time is appended to the name so
        ' each run gets its own file.
        Dim logpath = "C:/ProCal/Programs/ProcedureLog_"

        Dim NowTime = Now()
        ' The pattern puts hyphens where a time would normally have colons, because colons are not
        ' allowed in Windows file names, and HH gives a 24-hour clock. For example, a run started
        ' at 14:05:07 gets a name ending in the date, then 14-05-07, then .txt. Two runs started
        ' within the same second share one file, and WriteLog appends to it.
        Dim logname As String = logpath + NowTime.ToString("yyyy-MM-dd HH-mm-ss") + ".txt"

        ' This entry is written before the cursor, button and table steps below, so even a run
        ' that fails in checkTables leaves a file with a start line. checkTables both detects and
        ' creates the three target tables, and returns False on any SQL error; that result is
        ' logged and reported here.
        WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") & " : Converter started", logname)

        'Set the Cursor to a wait cursor
        Me.Cursor = Cursors.WaitCursor

        'Disable the convert SQL button
        btnImportProcedures.Enabled = False

        'First check that the tables exist in the SQL Server

        If checkTables() = False Then
            'If an error occurs, advise the user and exit
            Me.Cursor = Cursors.Default
            ' Only this failure and the QREF load failure are logged. The other early exits below
            ' only show a message.
            WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") & " : === SQL Tables Could Not Be Created ===", logname)
            MsgBox("An error occurred while creating/checking Procedure Tables against Database. Please contact Cyvonia for assistance")
            Exit Sub
        End If

        'Get Proc_QRef Count of Procedures. If procedures exist then exit
        'as we don"t want to add procedures twice or accidentally overwrite any current procedures
        If Proc_QRefTableAdapter.GetCountOfQref <> 0 Then
            'advise the user and exit
            Me.Cursor = Cursors.Default
            ' Reached when GetCountOfQref returns a non-zero count. The import only runs against
            ' an empty Proc_QRef, so a second run after any procedure has reached Proc_QRef stops
            ' here before reading any Access file.
            MsgBox("Procedures already exist in the SQL Database. Please contact Cyvonia for assistance")
            Exit Sub
        End If

        'The database does not have any procedures in it so can populate it

        'Get the path of the current procedures
        Dim proclocation = ""
        ' The procedure folder comes from the SQL database. Fill loads the ProcPath table into
        ' SQLDataset, and GetProcedurePath then returns the folder as a single value. File names
        ' are joined to it by inserting a backslash, so a folder D:\Procs yields
        ' D:\Procs\Qref.mdb.
        ProcPathTableAdapter.Fill(Me.SQLDataset.ProcPath)
        proclocation = ProcPathTableAdapter.GetProcedurePath

        ' The settings item is overwritten at run time and then copied into the INSTINFO adapter's
        ' connection. LoadQref therefore reads the Qref.mdb in this folder through the Jet OLE DB
        ' provider named in the string.
        My.Settings("AccessQref") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + proclocation + "\Qref.mdb"
        ' This must happen before the worker thread starts, because LoadQref uses whatever
        ' connection string the adapter holds when its Fill runs.
        Me.accessINSTINFOTableAdapter.Connection.ConnectionString = My.Settings("AccessQref")


        'First checl that the qref.mdb file exists and can be found
        lblStatus.Text = "Checking that " + proclocation + "\Qref.mdb Exists..."
        ' Update repaints the form immediately. The handler keeps the UI thread busy, so without
        ' it the new status text would not appear before the file check.
        Me.Update()
        ' The file is checked after its connection string is set but before any load. A missing
        ' file ends the run with nothing written to SQL Server beyond the table checks already
        ' done.
        If File.Exists(proclocation + "\Qref.mdb") = False Then
            Me.Cursor = Cursors.Default
            MsgBox("The previous Qref.mdb file could not be located in " + proclocation + "\Qref.mdb . Please confirm that this file is accessible from this computer")
            Exit Sub
        End If

        'otherwise, the qref.mdb file must exist

        Dim dt = Now
        'load the data from the qref table in a thread
        'this is similar to the loading of the path dialog
        'and stops the form from hanging while loading the procedure data from qref in Access
        Dim qrefThread As New Thread(AddressOf LoadQref)
        ' The status text names the full path being loaded, so a user can see which folder the
        ' database setting points at.
        lblStatus.Text = "Loading data from " + proclocation + "\Qref.mdb. Please wait."
        Me.Update()

        ' Reset before the thread starts so the wait loop below waits for this load rather than an
        ' earlier run's result. LoadQref sets exactly one of the two flags when it finishes.
        qrefloaded = False
        ' The worker fills AccessQrefDataSet.INSTINFO, a form member, so once the wait loop ends
        ' the UI thread iterates the rows the worker loaded.
        qrefThread.Start()
        'Wait until data is loaded or error occurs
        progBar.Style = ProgressBarStyle.Marquee
        ' Marquee style shows activity without a known total while the Access load runs. It is
        ' switched to Continuous once the row count is known.
        progBar.MarqueeAnimationSpeed = 60

        ' Polls every 100 ms until LoadQref sets one of the two flags. If neither flag were ever
        ' set this loop would never end, so any new exit path added to LoadQref must set one of
        ' them.
        While Not qrefloaded And Not qrefloadfailed
            'Thread.Sleep is only for the example so the code
            'is not run too fast.  Supply your own values,
            'or none, for your own code.
            Thread.Sleep(100)
            ' Refresh and DoEvents let the form repaint and the marquee animate while the UI
            ' thread waits in this loop instead of in a blocking join.
            progBar.Refresh()
            Windows.Forms.Application.DoEvents()
        End While

        'if the thread failed then advise the user
        If qrefloadfailed Then
            ' By this point LoadQref has already shown the exception text in its own message
            ' boxes. The handler exits before touching any index row.
            MsgBox("Failed to load data from legacy QREF database. Please contact Cyvonia for assistance")
            WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") & " : === QREF Load Failed ===", logname)
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Otherwise the QREF.mdb file can be loaded without error
        progBar.Style = ProgressBarStyle.Continuous
        ' Maximum is the index row count, but the bar advances only for procedures whose file is
        ' found, so duplicates and missing files leave it short of full. With zero rows the loop
        ' below does nothing and the run goes straight to the timing message.
        lblProcCount.Text = "Found " + Me.AccessQrefDataSet.INSTINFO.Count.ToString + " procedure(s) to import"
        progBar.Maximum = Me.AccessQrefDataSet.INSTINFO.Count
        progBar.Value = 0
        Me.Update()

        'iterate through the Access QREF  DataSet

        For Each procRow As AccessQrefDataSet.INSTINFORow In Me.AccessQrefDataSet.INSTINFO
            ' Pumping messages once per index row keeps the window responsive across a long
            ' import; the disabled button keeps this from starting a second run.
            Windows.Forms.Application.DoEvents()

            'check if the code already exists in the SQL DataBase
            Try
                ' Looks up the procedure number in Proc_QRef. A throw here is only logged, and the
                ' count test below then decides on whatever SQLDataset.Proc_QRef holds at that
                ' moment. QRef rows are inserted at the end of each import, so a number that
                ' appears twice in the index is imported the first time and logged as a duplicate
                ' the second time.
                Proc_QRefTableAdapter.FillByProcedureNumber(SQLDataset.Proc_QRef, procRow("PROCEDURE"))
            Catch ex2 As Exception
                WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : === Failed to search for procedure number " + procRow("PROCEDURE") + " ===", logname)
            End Try

            ' Zero rows means the number is new, so the procedure is imported. Any other count
            ' goes to the duplicate branch at the end, which only writes a log line.
            If Me.SQLDataset.Proc_QRef.Count = 0 Then

                'procedure does  not exist in the QREF database

                Dim Acceptable As Boolean = True


                'Check if the procedure exists.
                'PROCEDURES.mdb (Access) are not coded with 0 along from the procedure number
                Dim filepath = "PROC" + procRow("PROCEDURE").ToString + ".mdb"
                ' Acceptable starts True for each procedure and is cleared by any test row with
                ' text in IEEE_TO_INST(1) to (8); it is written with the QRef row at the end. When
                ' the PROC file is absent, no table gets a row for this number.
                If File.Exists(proclocation + "\" + filepath) Then

                    ' Refresh repaints at once, so the file name stays visible while the
                    ' synchronous fills and inserts below block the UI thread.
                    lblStatus.Text = "Importing from " + filepath
                    Me.Refresh()

                    ' Every Access adapter below is pointed at this procedure's file before any
                    ' Fill; without this they would still read the previous procedure's file.
                    ' Example: folder D:\Procs and procedure 42 give Data Source
                    ' D:\Procs\PROC42.mdb.
                    My.Settings("AccessProcedureConnection") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + proclocation + "\" + filepath

                    'Update the connection string for each of the tables in the different Datasets
                    Me.accessINSTRUMENT_INFORMATIONTableAdapter.Connection.ConnectionString = My.Settings("AccessProcedureConnection")
                    Me.accessTEST_INFORMATIONTableAdapter.Connection.ConnectionString = My.Settings("AccessProcedureConnection")
                    Me.legacyINSTRUMENT_INFORMATIONTableAdapter.Connection.ConnectionString = My.Settings("AccessProcedureConnection")
                    Me.legacyTEST_INFORMATIONTableAdapter.Connection.ConnectionString = My.Settings("AccessProcedureConnection")
                    Me.Legacy2INSTRUMENT_INFORMATIONTableAdapter.Connection.ConnectionString = My.Settings("AccessProcedureConnection")
                    Me.legacy2TEST_INFORMATIONTableAdapter.Connection.ConnectionString = My.Settings("AccessProcedureConnection")
                    Me.legacy3TEST_INFORMATIONTableAdapter.Connection.ConnectionString = My.Settings("AccessProcedureConnection")
                    ' The MissingFields adapter is pointed at the same file because it is the
                    ' fallback for instrument information below.
                    Me.legacyINSTRUMENT_INFORMATIONTableAdapterMissingFields.Connection.ConnectionString = My.Settings("AccessProcedureConnection")

                    'Attempt to insert Instrument Info
                    Try
                        ' The current instrument layout is tried first. Only the first row of
                        ' INSTRUMENT_INFORMATION is used. An empty table makes Rows(0) throw,
                        ' which, like a failed Fill or a failed insert, sends control to the older
                        ' layout in the Catch.
                        Me.accessINSTRUMENT_INFORMATIONTableAdapter.Fill(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION)

                        ' Passes the procedure number and 26 values, Item(0) to Item(25). Counting
                        ' positions, these line up with the 26 columns after Proc_No in the
                        ' Proc_InstInfo table that checkTables creates. DBNull in items 1 to 25 is
                        ' replaced by Nothing, while Item(0) is passed as read. Proc_InstInfo is
                        ' keyed on Proc_No, so a second insert for the same number is refused by
                        ' the server and lands in the Catch.
                        Me.sqlProc_InstInfoTableAdapter.InsertProcedureInfo(procRow("PROCEDURE"), Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(0), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(1)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(1)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(2)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(2)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(3)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(3)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(4)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(4)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(5)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(5)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(6)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(6)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(7)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(7)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(8)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(8)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(9)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(9)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(10)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(10)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(11)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(11)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(12)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(12)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(13)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(13)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(14)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(14)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(15)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(15)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(16)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(16)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(17)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(17)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(18)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(18)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(19)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(19)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(20)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(20)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(21)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(21)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(22)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(22)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(23)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(23)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(24)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(24)), If(IsDBNull(Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(25)), Nothing, Me.AccessProcedureDataset.INSTRUMENT_INFORMATION.Rows(0).Item(25)))
                    Catch e1 As Exception

                        ' Fallback for files whose instrument table has fewer columns. If this
                        ' also fails, the procedure gets no Proc_InstInfo row, but its test lines
                        ' and its QRef row are still attempted below.
                        Try
                            Me.legacyINSTRUMENT_INFORMATIONTableAdapterMissingFields.Fill(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION)
                            ' Passes Item(0) to Item(22), which is 23 values, followed by three
                            ' Nothing values. By position these fill the columns through SPARE(5)
                            ' and leave ReportName, Notes and Uncert_State empty.
                            Me.sqlProc_InstInfoTableAdapter.InsertProcedureInfo(procRow("PROCEDURE"), Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(0), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(1)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(1)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(2)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(2)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(3)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(3)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(4)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(4)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(5)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(5)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(6)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(6)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(7)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(7)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(8)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(8)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(9)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(9)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(10)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(10)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(11)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(11)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(12)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(12)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(13)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(13)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(14)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(14)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(15)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(15)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(16)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(16)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(17)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(17)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(18)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(18)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(19)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(19)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(20)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(20)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(21)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(21)), If(IsDBNull(Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(22)), Nothing, Me.AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATION.Rows(0).Item(22)), Nothing, Nothing, Nothing)
                        Catch e4 As Exception
                            WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : === Failed to insert data from " + procRow("PROCEDURE") + " Into ProcInstrumentInformation ===", logname)
                        End Try

                    End Try
                    'Attempt to export the diferent lines for the test information

                    Try
                        ' Test lines try four layouts in turn. A layout is abandoned only when its
                        ' Fill throws. Once a Fill succeeds, errors while inserting rows are
                        ' caught by the inner Try and logged, with no fall-through to an older
                        ' layout. Rows inserted before such an error stay in Proc_TestInfo, since
                        ' no transaction is used.
                        Me.accessTEST_INFORMATIONTableAdapter.Fill(Me.AccessProcedureDataset.TEST_INFORMATION)
                        Try

                            ' Each Access test row becomes one Proc_TestInfo row. Counting
                            ' positions in the insert call, the ten Nothing values after INST_ZERO
                            ' line up with the table's ten IEEE_TO_INST columns, and the uuts text
                            ' lines up with Pre_Com. The IEEE entries are therefore carried inside
                            ' that text rather than in their own columns. Proc_TestInfo uses an
                            ' identity key, so repeated test numbers are accepted.
                            For Each testRow As AccessProcedureDataset.TEST_INFORMATIONRow In Me.AccessProcedureDataset.TEST_INFORMATION
                                ' uuts collects Pre_Com, then any IEEE_TO_INST(1) to (8) entries
                                ' as labelled lines, then IEEE_TO_INST(9) as a closing UUT entry;
                                ' blank or DBNull fields are skipped. Example: Pre_Com ' Warm up
                                ' ', IEEE_TO_INST(2) 'A1' and IEEE_TO_INST(9) 'U7' give 'Warm up',
                                ' CRLF, 'IEEE_INST_2 : A1', CRLF, 'UUT U7'. An empty result is
                                ' sent as Nothing.
                                Dim uuts = ""

                                'First perform any checks on
                                If IsDBNull(testRow.Item("Pre_Com")) = False AndAlso Trim(testRow.Item("Pre_Com")) <> "" Then
                                    ' Pre_Com starts the text, trimmed and followed by CRLF, so
                                    ' any IEEE lines come after it.
                                    uuts = Trim(testRow.Item("Pre_Com")) + vbCrLf
                                End If
                                ' A non-blank entry in any of slots 1 to 8 clears Acceptable for
                                ' the whole procedure, not just this row, and no later row sets it
                                ' back to True.
                                If IsDBNull(testRow.Item("IEEE_TO_INST(1)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(1)")) <> "" Then
                                    uuts = uuts + "IEEE_INST_1 : " + Trim(testRow.Item("IEEE_TO_INST(1)")) + vbCrLf
                                    Acceptable = False
                                End If
                                If IsDBNull(testRow.Item("IEEE_TO_INST(2)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(2)")) <> "" Then
                                    uuts = uuts + "IEEE_INST_2 : " + Trim(testRow.Item("IEEE_TO_INST(2)")) + vbCrLf
                                    Acceptable = False
                                End If
                                If IsDBNull(testRow.Item("IEEE_TO_INST(3)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(3)")) <> "" Then
                                    uuts = uuts + "IEEE_INST_3 : " + Trim(testRow.Item("IEEE_TO_INST(3)")) + vbCrLf
                                    Acceptable = False
                                End If
                                If IsDBNull(testRow.Item("IEEE_TO_INST(4)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(4)")) <> "" Then
                                    uuts = uuts + "IEEE_INST_4 : " + Trim(testRow.Item("IEEE_TO_INST(4)")) + vbCrLf
                                    Acceptable = False
                                End If
                                If IsDBNull(testRow.Item("IEEE_TO_INST(5)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(5)")) <> "" Then
                                    uuts = uuts + "IEEE_INST_5 : " + Trim(testRow.Item("IEEE_TO_INST(5)")) + vbCrLf
                                    Acceptable = False
                                End If
                                If IsDBNull(testRow.Item("IEEE_TO_INST(6)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(6)")) <> "" Then
                                    uuts = uuts + "IEEE_INST_6 : " + Trim(testRow.Item("IEEE_TO_INST(6)")) + vbCrLf
                                    Acceptable = False
                                End If
                                If IsDBNull(testRow.Item("IEEE_TO_INST(7)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(7)")) <> "" Then
                                    uuts = uuts + "IEEE_INST_7 : " + Trim(testRow.Item("IEEE_TO_INST(7)")) + vbCrLf
                                    Acceptable = False
                                End If
                                If IsDBNull(testRow.Item("IEEE_TO_INST(8)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(8)")) <> "" Then
                                    uuts = uuts + "IEEE_INST_8 : " + Trim(testRow.Item("IEEE_TO_INST(8)")) + vbCrLf
                                    Acceptable = False
                                End If
                                If IsDBNull(testRow.Item("IEEE_TO_INST(9)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(9)")) <> "" Then
                                    ' Slot 9 adds its entry with no trailing CRLF and does not
                                    ' clear Acceptable, so it is the only IEEE slot that leaves
                                    ' the procedure acceptable.
                                    uuts = uuts + "UUT " + Trim(testRow.Item("IEEE_TO_INST(9)"))
                                End If

                                'insert data into test information

                                sqlProc_TestInfoTableAdapter.InsertTestLine(procRow("PROCEDURE"), If(IsDBNull(testRow.Item("TEST_NUMBER")), Nothing, testRow.Item("TEST_NUMBER")), If(IsDBNull(testRow.Item("TEST_FUNCTION")), Nothing, testRow.Item("TEST_FUNCTION")), If(IsDBNull(testRow.Item("TEST_TYPE")), Nothing, testRow.Item("TEST_TYPE")), If(IsDBNull(testRow.Item("TEST_TITLE")), Nothing, testRow.Item("TEST_TITLE")), If(IsDBNull(testRow.Item("TEST_VALUE")), Nothing, testRow.Item("TEST_VALUE")), If(IsDBNull(testRow.Item("INPUT_METHOD")), Nothing, testRow.Item("INPUT_METHOD")), If(IsDBNull(testRow.Item("FREQUENCY")), Nothing, testRow.Item("FREQUENCY")), If(IsDBNull(testRow.Item("UNCERTAINTIES")), Nothing, testRow.Item("UNCERTAINTIES")), If(IsDBNull(testRow.Item("WAVEFORM")), Nothing, testRow.Item("WAVEFORM")), If(IsDBNull(testRow.Item("GRATICULE_HEIGHT")), Nothing, testRow.Item("GRATICULE_HEIGHT")), If(IsDBNull(testRow.Item("TOLERANCE(%)")), Nothing, testRow.Item("TOLERANCE(%)")), If(IsDBNull(testRow.Item("TOLERANCE(+VALUE)")), Nothing, testRow.Item("TOLERANCE(+VALUE)")), If(IsDBNull(testRow.Item("TOLERANCE(-VALUE)")), Nothing, testRow.Item("TOLERANCE(-VALUE)")), If(IsDBNull(testRow.Item("INST_RANGE")), Nothing, testRow.Item("INST_RANGE")), If(IsDBNull(testRow.Item("%READING")), Nothing, testRow.Item("%READING")), If(IsDBNull(testRow.Item("%FULL_SCALE")), Nothing, testRow.Item("%FULL_SCALE")), If(IsDBNull(testRow.Item("INST_ZERO")), Nothing, testRow.Item("INST_ZERO")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, If(IsDBNull(testRow.Item("RS232_TO_INST(1)")), Nothing, testRow.Item("RS232_TO_INST(1)")), If(IsDBNull(testRow.Item("RS232_TO_INST(2)")), Nothing, testRow.Item("RS232_TO_INST(2)")), If(IsDBNull(testRow.Item("IEEE_CAL_COMMAND")), Nothing, testRow.Item("IEEE_CAL_COMMAND")), If(IsDBNull(testRow.Item("PROMPT_BEFORE_TEST")), Nothing, testRow.Item("PROMPT_BEFORE_TEST")), If(IsDBNull(testRow.Item("BEFORE_TEST_SCAN/TEXT")), Nothing, testRow.Item("BEFORE_TEST_SCAN/TEXT")), If(IsDBNull(testRow.Item("BEFORE_TEST_PROMPT")), Nothing, testRow.Item("BEFORE_TEST_PROMPT")), If(IsDBNull(testRow.Item("CALIBRATION_SCAN/TEXT")), Nothing, testRow.Item("CALIBRATION_SCAN/TEXT")), If(IsDBNull(testRow.Item("CALIBRATION_PROMPT")), Nothing, testRow.Item("CALIBRATION_PROMPT")), If(IsDBNull(testRow.Item("BLASTER_TEXT")), Nothing, testRow.Item("BLASTER_TEXT")), If(IsDBNull(testRow.Item("OUTPUT_TO_5051")), Nothing, testRow.Item("OUTPUT_TO_5051")), If(IsDBNull(testRow.Item("CAL_INSTRUMENT")), Nothing, testRow.Item("CAL_INSTRUMENT")), If(IsDBNull(testRow.Item("DELAY_BEFORE_MEASUREMENT")), Nothing, testRow.Item("DELAY_BEFORE_MEASUREMENT")), If(IsDBNull(testRow.Item("PROCEED_ON_PASS")), Nothing, testRow.Item("PROCEED_ON_PASS")), If(IsDBNull(testRow.Item("PRINT_RESULTS")), Nothing, testRow.Item("PRINT_RESULTS")), If(IsDBNull(testRow.Item("NUMBER_OF_DECIMAL_PLACES")), Nothing, testRow.Item("NUMBER_OF_DECIMAL_PLACES")), If(IsDBNull(testRow.Item("METER_RANGE")), Nothing, testRow.Item("METER_RANGE")), If(IsDBNull(testRow.Item("FORMULATION")), Nothing, testRow.Item("FORMULATION")), If(IsDBNull(testRow.Item("Read_DP")), Nothing, testRow.Item("Read_DP")), If(IsDBNull(testRow.Item("AutoUnits")), Nothing, testRow.Item("AutoUnits")), If(IsDBNull(testRow.Item("AutoUncerts")), Nothing, testRow.Item("AutoUncerts")), If(IsDBNull(testRow.Item("Noise")), Nothing, testRow.Item("Noise")), If(IsDBNull(testRow.Item("MinNoSamp")), Nothing, testRow.Item("MinNoSamp")), If(IsDBNull(testRow.Item("ExtConProg")), Nothing, testRow.Item("ExtConProg")), If(IsDBNull(testRow.Item("ExtCalProg")), Nothing, testRow.Item("ExtCalProg")), If(IsDBNull(testRow.Item("ExtCalPerSpec")), Nothing, testRow.Item("ExtCalPerSpec")), If(IsDBNull(testRow.Item("Readback Inst")), Nothing, testRow.Item("Readback Inst")), If(uuts = "", Nothing, uuts), If(IsDBNull(testRow.Item("Post_Com")), Nothing, testRow.Item("Post_Com")), If(IsDBNull(testRow.Item("LabProcUncert")), Nothing, testRow.Item("LabProcUncert")), If(IsDBNull(testRow.Item("TraceUncertLine")), Nothing, testRow.Item("TraceUncertLine")))

                                'update the status bar to the testlines
                                Try
                                    ' The status label is updated after the row's insert. Its own
                                    ' Try keeps a display error from ending the test loop.
                                    ' DBNull.ToString gives an empty string, so a missing test
                                    ' number shows blank rather than throwing.
                                    lblStatus.Text = "Inserting test number " + testRow.Item("TEST_NUMBER").ToString
                                    Me.Refresh()
                                Catch err13 As Exception
                                    WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : an error occurred while inserting test from procedure " + procRow("PROCEDURE"), logname)
                                    WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") & " : " + err13.ToString, logname)
                                End Try
                            Next
                        Catch e5 As Exception
                            ' Reached when an insert throws. The remaining rows of this procedure
                            ' are skipped, the modal box pauses the whole import until it is
                            ' dismissed, and the procedure still goes on to its QRef row.
                            MsgBox("An error occurred inserting tests")
                            WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : an error occurred while inserting test from procedure " + procRow("PROCEDURE"), logname)
                            ' The second entry records the procedure number with the full
                            ' exception text, including the stack, for tracing which row failed.
                            WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") & " : " + procRow("PROCEDURE").ToString + " " + e5.ToString, logname)
                        End Try

                    Catch e8 As Exception

                        ' Second layout, tried only when the current layout's Fill threw. The row
                        ' handling matches the current layout, including Pre_Com in uuts, but
                        ' LabProcUncert and TraceUncertLine are sent as Nothing.
                        Try
                            Me.legacyTEST_INFORMATIONTableAdapter.Fill(Me.AccessLegacyProcedureDataset.TEST_INFORMATION)
                            Try
                                ' Insert errors in this layout end this procedure's test loop and
                                ' are only logged, with no message box, unlike the current layout.
                                For Each testRow As AccessLegacyProcedureDataset.TEST_INFORMATIONRow In Me.AccessLegacyProcedureDataset.TEST_INFORMATION
                                    Dim uuts = ""

                                    'First perform any checks on
                                    If IsDBNull(testRow.Item("Pre_Com")) = False AndAlso Trim(testRow.Item("Pre_Com")) <> "" Then
                                        uuts = Trim(testRow.Item("Pre_Com")) + vbCrLf
                                    End If
                                    ' The same slot rules as the current layout apply: slots 1 to
                                    ' 8 clear Acceptable and slot 9 does not.
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(1)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(1)")) <> "" Then
                                        uuts = uuts + "IEEE_INST_1 : " + Trim(testRow.Item("IEEE_TO_INST(1)")) + vbCrLf
                                        Acceptable = False
                                    End If
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(2)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(2)")) <> "" Then
                                        uuts = uuts + "IEEE_INST_2 : " + Trim(testRow.Item("IEEE_TO_INST(2)")) + vbCrLf
                                        Acceptable = False
                                    End If
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(3)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(3)")) <> "" Then
                                        uuts = uuts + "IEEE_INST_3 : " + Trim(testRow.Item("IEEE_TO_INST(3)")) + vbCrLf
                                        Acceptable = False
                                    End If
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(4)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(4)")) <> "" Then
                                        uuts = uuts + "IEEE_INST_4 : " + Trim(testRow.Item("IEEE_TO_INST(4)")) + vbCrLf
                                        Acceptable = False
                                    End If
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(5)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(5)")) <> "" Then
                                        uuts = uuts + "IEEE_INST_5 : " + Trim(testRow.Item("IEEE_TO_INST(5)")) + vbCrLf
                                        Acceptable = False
                                    End If
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(6)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(6)")) <> "" Then
                                        uuts = uuts + "IEEE_INST_6 : " + Trim(testRow.Item("IEEE_TO_INST(6)")) + vbCrLf
                                        Acceptable = False
                                    End If
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(7)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(7)")) <> "" Then
                                        uuts = uuts + "IEEE_INST_7 : " + Trim(testRow.Item("IEEE_TO_INST(7)")) + vbCrLf
                                        Acceptable = False
                                    End If
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(8)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(8)")) <> "" Then
                                        uuts = uuts + "IEEE_INST_8 : " + Trim(testRow.Item("IEEE_TO_INST(8)")) + vbCrLf
                                        Acceptable = False
                                    End If
                                    If IsDBNull(testRow.Item("IEEE_TO_INST(9)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(9)")) <> "" Then
                                        uuts = uuts + "UUT " + Trim(testRow.Item("IEEE_TO_INST(9)"))
                                    End If

                                    'insert data into test information

                                    sqlProc_TestInfoTableAdapter.InsertTestLine(procRow("PROCEDURE"), If(IsDBNull(testRow.Item("TEST_NUMBER")), Nothing, testRow.Item("TEST_NUMBER")), If(IsDBNull(testRow.Item("TEST_FUNCTION")), Nothing, testRow.Item("TEST_FUNCTION")), If(IsDBNull(testRow.Item("TEST_TYPE")), Nothing, testRow.Item("TEST_TYPE")), If(IsDBNull(testRow.Item("TEST_TITLE")), Nothing, testRow.Item("TEST_TITLE")), If(IsDBNull(testRow.Item("TEST_VALUE")), Nothing, testRow.Item("TEST_VALUE")), If(IsDBNull(testRow.Item("INPUT_METHOD")), Nothing, testRow.Item("INPUT_METHOD")), If(IsDBNull(testRow.Item("FREQUENCY")), Nothing, testRow.Item("FREQUENCY")), If(IsDBNull(testRow.Item("UNCERTAINTIES")), Nothing, testRow.Item("UNCERTAINTIES")), If(IsDBNull(testRow.Item("WAVEFORM")), Nothing, testRow.Item("WAVEFORM")), If(IsDBNull(testRow.Item("GRATICULE_HEIGHT")), Nothing, testRow.Item("GRATICULE_HEIGHT")), If(IsDBNull(testRow.Item("TOLERANCE(%)")), Nothing, testRow.Item("TOLERANCE(%)")), If(IsDBNull(testRow.Item("TOLERANCE(+VALUE)")), Nothing, testRow.Item("TOLERANCE(+VALUE)")), If(IsDBNull(testRow.Item("TOLERANCE(-VALUE)")), Nothing, testRow.Item("TOLERANCE(-VALUE)")), If(IsDBNull(testRow.Item("INST_RANGE")), Nothing, testRow.Item("INST_RANGE")), If(IsDBNull(testRow.Item("%READING")), Nothing, testRow.Item("%READING")), If(IsDBNull(testRow.Item("%FULL_SCALE")), Nothing, testRow.Item("%FULL_SCALE")), If(IsDBNull(testRow.Item("INST_ZERO")), Nothing, testRow.Item("INST_ZERO")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, If(IsDBNull(testRow.Item("RS232_TO_INST(1)")), Nothing, testRow.Item("RS232_TO_INST(1)")), If(IsDBNull(testRow.Item("RS232_TO_INST(2)")), Nothing, testRow.Item("RS232_TO_INST(2)")), If(IsDBNull(testRow.Item("IEEE_CAL_COMMAND")), Nothing, testRow.Item("IEEE_CAL_COMMAND")), If(IsDBNull(testRow.Item("PROMPT_BEFORE_TEST")), Nothing, testRow.Item("PROMPT_BEFORE_TEST")), If(IsDBNull(testRow.Item("BEFORE_TEST_SCAN/TEXT")), Nothing, testRow.Item("BEFORE_TEST_SCAN/TEXT")), If(IsDBNull(testRow.Item("BEFORE_TEST_PROMPT")), Nothing, testRow.Item("BEFORE_TEST_PROMPT")), If(IsDBNull(testRow.Item("CALIBRATION_SCAN/TEXT")), Nothing, testRow.Item("CALIBRATION_SCAN/TEXT")), If(IsDBNull(testRow.Item("CALIBRATION_PROMPT")), Nothing, testRow.Item("CALIBRATION_PROMPT")), If(IsDBNull(testRow.Item("BLASTER_TEXT")), Nothing, testRow.Item("BLASTER_TEXT")), If(IsDBNull(testRow.Item("OUTPUT_TO_5051")), Nothing, testRow.Item("OUTPUT_TO_5051")), If(IsDBNull(testRow.Item("CAL_INSTRUMENT")), Nothing, testRow.Item("CAL_INSTRUMENT")), If(IsDBNull(testRow.Item("DELAY_BEFORE_MEASUREMENT")), Nothing, testRow.Item("DELAY_BEFORE_MEASUREMENT")), If(IsDBNull(testRow.Item("PROCEED_ON_PASS")), Nothing, testRow.Item("PROCEED_ON_PASS")), If(IsDBNull(testRow.Item("PRINT_RESULTS")), Nothing, testRow.Item("PRINT_RESULTS")), If(IsDBNull(testRow.Item("NUMBER_OF_DECIMAL_PLACES")), Nothing, testRow.Item("NUMBER_OF_DECIMAL_PLACES")), If(IsDBNull(testRow.Item("METER_RANGE")), Nothing, testRow.Item("METER_RANGE")), If(IsDBNull(testRow.Item("FORMULATION")), Nothing, testRow.Item("FORMULATION")), If(IsDBNull(testRow.Item("Read_DP")), Nothing, testRow.Item("Read_DP")), If(IsDBNull(testRow.Item("AutoUnits")), Nothing, testRow.Item("AutoUnits")), If(IsDBNull(testRow.Item("AutoUncerts")), Nothing, testRow.Item("AutoUncerts")), If(IsDBNull(testRow.Item("Noise")), Nothing, testRow.Item("Noise")), If(IsDBNull(testRow.Item("MinNoSamp")), Nothing, testRow.Item("MinNoSamp")), If(IsDBNull(testRow.Item("ExtConProg")), Nothing, testRow.Item("ExtConProg")), If(IsDBNull(testRow.Item("ExtCalProg")), Nothing, testRow.Item("ExtCalProg")), If(IsDBNull(testRow.Item("ExtCalPerSpec")), Nothing, testRow.Item("ExtCalPerSpec")), If(IsDBNull(testRow.Item("Readback Inst")), Nothing, testRow.Item("Readback Inst")), If(uuts = "", Nothing, uuts), If(IsDBNull(testRow.Item("Post_Com")), Nothing, testRow.Item("Post_Com")), Nothing, Nothing)

                                Next
                            Catch err8 As Exception
                                WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : an error occurred while inserting test from procedure " + procRow("PROCEDURE"), logname)
                                WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : " + procRow("PROCEDURE") + " " + err8.ToString, logname)

                            End Try

                        Catch err9 As Exception
                            ' Third layout, tried when the second Fill also threw. Pre_Com is not
                            ' read, so uuts holds only IEEE entries. Readback Inst, Post_Com,
                            ' LabProcUncert and TraceUncertLine are sent as Nothing.
                            Try
                                Me.legacy2TEST_INFORMATIONTableAdapter.Fill(Me.AccessLegacyProcedureDataset2.TEST_INFORMATION)
                                Try
                                    For Each testRow As AccessLegacyProcedureDataset2.TEST_INFORMATIONRow In Me.AccessLegacyProcedureDataset2.TEST_INFORMATION
                                        ' Starts empty and collects only IEEE_TO_INST entries;
                                        ' with nothing in any slot it stays empty and is sent as
                                        ' Nothing.
                                        Dim uuts = ""

                                        If IsDBNull(testRow.Item("IEEE_TO_INST(1)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(1)")) <> "" Then
                                            uuts = uuts + "IEEE_INST_1 : " + Trim(testRow.Item("IEEE_TO_INST(1)")) + vbCrLf
                                            Acceptable = False
                                        End If
                                        If IsDBNull(testRow.Item("IEEE_TO_INST(2)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(2)")) <> "" Then
                                            uuts = uuts + "IEEE_INST_2 : " + Trim(testRow.Item("IEEE_TO_INST(2)")) + vbCrLf
                                            Acceptable = False
                                        End If
                                        If IsDBNull(testRow.Item("IEEE_TO_INST(3)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(3)")) <> "" Then
                                            uuts = uuts + "IEEE_INST_3 : " + Trim(testRow.Item("IEEE_TO_INST(3)")) + vbCrLf
                                            Acceptable = False
                                        End If
                                        If IsDBNull(testRow.Item("IEEE_TO_INST(4)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(4)")) <> "" Then
                                            uuts = uuts + "IEEE_INST_4 : " + Trim(testRow.Item("IEEE_TO_INST(4)")) + vbCrLf
                                            Acceptable = False
                                        End If
                                        If IsDBNull(testRow.Item("IEEE_TO_INST(5)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(5)")) <> "" Then
                                            uuts = uuts + "IEEE_INST_5 : " + Trim(testRow.Item("IEEE_TO_INST(5)")) + vbCrLf
                                            Acceptable = False
                                        End If
                                        If IsDBNull(testRow.Item("IEEE_TO_INST(6)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(6)")) <> "" Then
                                            uuts = uuts + "IEEE_INST_6 : " + Trim(testRow.Item("IEEE_TO_INST(6)")) + vbCrLf
                                            Acceptable = False
                                        End If
                                        If IsDBNull(testRow.Item("IEEE_TO_INST(7)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(7)")) <> "" Then
                                            uuts = uuts + "IEEE_INST_7 : " + Trim(testRow.Item("IEEE_TO_INST(7)")) + vbCrLf
                                            Acceptable = False
                                        End If
                                        If IsDBNull(testRow.Item("IEEE_TO_INST(8)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(8)")) <> "" Then
                                            uuts = uuts + "IEEE_INST_8 : " + Trim(testRow.Item("IEEE_TO_INST(8)")) + vbCrLf
                                            Acceptable = False
                                        End If
                                        If IsDBNull(testRow.Item("IEEE_TO_INST(9)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(9)")) <> "" Then
                                            ' Here the UUT entry can be the first text in uuts,
                                            ' since there is no Pre_Com prefix in this layout.
                                            uuts = uuts + "UUT " + Trim(testRow.Item("IEEE_TO_INST(9)"))
                                        End If

                                        'insert data into test information

                                        sqlProc_TestInfoTableAdapter.InsertTestLine(procRow("PROCEDURE"), If(IsDBNull(testRow.Item("TEST_NUMBER")), Nothing, testRow.Item("TEST_NUMBER")), If(IsDBNull(testRow.Item("TEST_FUNCTION")), Nothing, testRow.Item("TEST_FUNCTION")), If(IsDBNull(testRow.Item("TEST_TYPE")), Nothing, testRow.Item("TEST_TYPE")), If(IsDBNull(testRow.Item("TEST_TITLE")), Nothing, testRow.Item("TEST_TITLE")), If(IsDBNull(testRow.Item("TEST_VALUE")), Nothing, testRow.Item("TEST_VALUE")), If(IsDBNull(testRow.Item("INPUT_METHOD")), Nothing, testRow.Item("INPUT_METHOD")), If(IsDBNull(testRow.Item("FREQUENCY")), Nothing, testRow.Item("FREQUENCY")), If(IsDBNull(testRow.Item("UNCERTAINTIES")), Nothing, testRow.Item("UNCERTAINTIES")), If(IsDBNull(testRow.Item("WAVEFORM")), Nothing, testRow.Item("WAVEFORM")), If(IsDBNull(testRow.Item("GRATICULE_HEIGHT")), Nothing, testRow.Item("GRATICULE_HEIGHT")), If(IsDBNull(testRow.Item("TOLERANCE(%)")), Nothing, testRow.Item("TOLERANCE(%)")), If(IsDBNull(testRow.Item("TOLERANCE(+VALUE)")), Nothing, testRow.Item("TOLERANCE(+VALUE)")), If(IsDBNull(testRow.Item("TOLERANCE(-VALUE)")), Nothing, testRow.Item("TOLERANCE(-VALUE)")), If(IsDBNull(testRow.Item("INST_RANGE")), Nothing, testRow.Item("INST_RANGE")), If(IsDBNull(testRow.Item("%READING")), Nothing, testRow.Item("%READING")), If(IsDBNull(testRow.Item("%FULL_SCALE")), Nothing, testRow.Item("%FULL_SCALE")), If(IsDBNull(testRow.Item("INST_ZERO")), Nothing, testRow.Item("INST_ZERO")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, If(IsDBNull(testRow.Item("RS232_TO_INST(1)")), Nothing, testRow.Item("RS232_TO_INST(1)")), If(IsDBNull(testRow.Item("RS232_TO_INST(2)")), Nothing, testRow.Item("RS232_TO_INST(2)")), If(IsDBNull(testRow.Item("IEEE_CAL_COMMAND")), Nothing, testRow.Item("IEEE_CAL_COMMAND")), If(IsDBNull(testRow.Item("PROMPT_BEFORE_TEST")), Nothing, testRow.Item("PROMPT_BEFORE_TEST")), If(IsDBNull(testRow.Item("BEFORE_TEST_SCAN/TEXT")), Nothing, testRow.Item("BEFORE_TEST_SCAN/TEXT")), If(IsDBNull(testRow.Item("BEFORE_TEST_PROMPT")), Nothing, testRow.Item("BEFORE_TEST_PROMPT")), If(IsDBNull(testRow.Item("CALIBRATION_SCAN/TEXT")), Nothing, testRow.Item("CALIBRATION_SCAN/TEXT")), If(IsDBNull(testRow.Item("CALIBRATION_PROMPT")), Nothing, testRow.Item("CALIBRATION_PROMPT")), If(IsDBNull(testRow.Item("BLASTER_TEXT")), Nothing, testRow.Item("BLASTER_TEXT")), If(IsDBNull(testRow.Item("OUTPUT_TO_5051")), Nothing, testRow.Item("OUTPUT_TO_5051")), If(IsDBNull(testRow.Item("CAL_INSTRUMENT")), Nothing, testRow.Item("CAL_INSTRUMENT")), If(IsDBNull(testRow.Item("DELAY_BEFORE_MEASUREMENT")), Nothing, testRow.Item("DELAY_BEFORE_MEASUREMENT")), If(IsDBNull(testRow.Item("PROCEED_ON_PASS")), Nothing, testRow.Item("PROCEED_ON_PASS")), If(IsDBNull(testRow.Item("PRINT_RESULTS")), Nothing, testRow.Item("PRINT_RESULTS")), If(IsDBNull(testRow.Item("NUMBER_OF_DECIMAL_PLACES")), Nothing, testRow.Item("NUMBER_OF_DECIMAL_PLACES")), If(IsDBNull(testRow.Item("METER_RANGE")), Nothing, testRow.Item("METER_RANGE")), If(IsDBNull(testRow.Item("FORMULATION")), Nothing, testRow.Item("FORMULATION")), If(IsDBNull(testRow.Item("Read_DP")), Nothing, testRow.Item("Read_DP")), If(IsDBNull(testRow.Item("AutoUnits")), Nothing, testRow.Item("AutoUnits")), If(IsDBNull(testRow.Item("AutoUncerts")), Nothing, testRow.Item("AutoUncerts")), If(IsDBNull(testRow.Item("Noise")), Nothing, testRow.Item("Noise")), If(IsDBNull(testRow.Item("MinNoSamp")), Nothing, testRow.Item("MinNoSamp")), If(IsDBNull(testRow.Item("ExtConProg")), Nothing, testRow.Item("ExtConProg")), If(IsDBNull(testRow.Item("ExtCalProg")), Nothing, testRow.Item("ExtCalProg")), If(IsDBNull(testRow.Item("ExtCalPerSpec")), Nothing, testRow.Item("ExtCalPerSpec")), Nothing, If(uuts = "", Nothing, uuts), Nothing, Nothing, Nothing)
                                    Next
                                Catch errs9 As Exception
                                    WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : an error occurred while inserting test from procedure " + procRow("PROCEDURE"), logname)
                                    WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : " + procRow("PROCEDURE") + " " + errs9.ToString, logname)
                                End Try

                            Catch err10 As Exception
                                ' Last layout, tried when the third Fill also threw. Fields after
                                ' FORMULATION are not read: nine Nothing values stand in for
                                ' Read_DP through Readback Inst, and Post_Com, LabProcUncert and
                                ' TraceUncertLine are also Nothing.
                                Try
                                    Me.legacy3TEST_INFORMATIONTableAdapter.Fill(Me.AccessLegacyProcedureDataset3.TEST_INFORMATION)
                                    Try
                                        For Each testRow As AccessLegacyProcedureDataset3.TEST_INFORMATIONRow In Me.AccessLegacyProcedureDataset3.TEST_INFORMATION
                                            ' Built exactly as in the third layout, with IEEE
                                            ' entries only.
                                            Dim uuts = ""

                                            'First perform any checks on
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(1)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(1)")) <> "" Then
                                                uuts = uuts + "IEEE_INST_1 : " + Trim(testRow.Item("IEEE_TO_INST(1)")) + vbCrLf
                                                Acceptable = False
                                            End If
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(2)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(2)")) <> "" Then
                                                uuts = uuts + "IEEE_INST_2 : " + Trim(testRow.Item("IEEE_TO_INST(2)")) + vbCrLf
                                                Acceptable = False
                                            End If
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(3)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(3)")) <> "" Then
                                                uuts = uuts + "IEEE_INST_3 : " + Trim(testRow.Item("IEEE_TO_INST(3)")) + vbCrLf
                                                Acceptable = False
                                            End If
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(4)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(4)")) <> "" Then
                                                uuts = uuts + "IEEE_INST_4 : " + Trim(testRow.Item("IEEE_TO_INST(4)")) + vbCrLf
                                                Acceptable = False
                                            End If
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(5)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(5)")) <> "" Then
                                                uuts = uuts + "IEEE_INST_5 : " + Trim(testRow.Item("IEEE_TO_INST(5)")) + vbCrLf
                                                Acceptable = False
                                            End If
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(6)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(6)")) <> "" Then
                                                uuts = uuts + "IEEE_INST_6 : " + Trim(testRow.Item("IEEE_TO_INST(6)")) + vbCrLf
                                                Acceptable = False
                                            End If
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(7)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(7)")) <> "" Then
                                                uuts = uuts + "IEEE_INST_7 : " + Trim(testRow.Item("IEEE_TO_INST(7)")) + vbCrLf
                                                Acceptable = False
                                            End If
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(8)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(8)")) <> "" Then
                                                uuts = uuts + "IEEE_INST_8 : " + Trim(testRow.Item("IEEE_TO_INST(8)")) + vbCrLf
                                                Acceptable = False
                                            End If
                                            If IsDBNull(testRow.Item("IEEE_TO_INST(9)")) = False AndAlso Trim(testRow.Item("IEEE_TO_INST(9)")) <> "" Then
                                                uuts = uuts + "UUT " + Trim(testRow.Item("IEEE_TO_INST(9)"))
                                            End If

                                            'insert data into test information

                                            sqlProc_TestInfoTableAdapter.InsertTestLine(procRow("PROCEDURE"), If(IsDBNull(testRow.Item("TEST_NUMBER")), Nothing, testRow.Item("TEST_NUMBER")), If(IsDBNull(testRow.Item("TEST_FUNCTION")), Nothing, testRow.Item("TEST_FUNCTION")), If(IsDBNull(testRow.Item("TEST_TYPE")), Nothing, testRow.Item("TEST_TYPE")), If(IsDBNull(testRow.Item("TEST_TITLE")), Nothing, testRow.Item("TEST_TITLE")), If(IsDBNull(testRow.Item("TEST_VALUE")), Nothing, testRow.Item("TEST_VALUE")), If(IsDBNull(testRow.Item("INPUT_METHOD")), Nothing, testRow.Item("INPUT_METHOD")), If(IsDBNull(testRow.Item("FREQUENCY")), Nothing, testRow.Item("FREQUENCY")), If(IsDBNull(testRow.Item("UNCERTAINTIES")), Nothing, testRow.Item("UNCERTAINTIES")), If(IsDBNull(testRow.Item("WAVEFORM")), Nothing, testRow.Item("WAVEFORM")), If(IsDBNull(testRow.Item("GRATICULE_HEIGHT")), Nothing, testRow.Item("GRATICULE_HEIGHT")), If(IsDBNull(testRow.Item("TOLERANCE(%)")), Nothing, testRow.Item("TOLERANCE(%)")), If(IsDBNull(testRow.Item("TOLERANCE(+VALUE)")), Nothing, testRow.Item("TOLERANCE(+VALUE)")), If(IsDBNull(testRow.Item("TOLERANCE(-VALUE)")), Nothing, testRow.Item("TOLERANCE(-VALUE)")), If(IsDBNull(testRow.Item("INST_RANGE")), Nothing, testRow.Item("INST_RANGE")), If(IsDBNull(testRow.Item("%READING")), Nothing, testRow.Item("%READING")), If(IsDBNull(testRow.Item("%FULL_SCALE")), Nothing, testRow.Item("%FULL_SCALE")), If(IsDBNull(testRow.Item("INST_ZERO")), Nothing, testRow.Item("INST_ZERO")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, If(IsDBNull(testRow.Item("RS232_TO_INST(1)")), Nothing, testRow.Item("RS232_TO_INST(1)")), If(IsDBNull(testRow.Item("RS232_TO_INST(2)")), Nothing, testRow.Item("RS232_TO_INST(2)")), If(IsDBNull(testRow.Item("IEEE_CAL_COMMAND")), Nothing, testRow.Item("IEEE_CAL_COMMAND")), If(IsDBNull(testRow.Item("PROMPT_BEFORE_TEST")), Nothing, testRow.Item("PROMPT_BEFORE_TEST")), If(IsDBNull(testRow.Item("BEFORE_TEST_SCAN/TEXT")), Nothing, testRow.Item("BEFORE_TEST_SCAN/TEXT")), If(IsDBNull(testRow.Item("BEFORE_TEST_PROMPT")), Nothing, testRow.Item("BEFORE_TEST_PROMPT")), If(IsDBNull(testRow.Item("CALIBRATION_SCAN/TEXT")), Nothing, testRow.Item("CALIBRATION_SCAN/TEXT")), If(IsDBNull(testRow.Item("CALIBRATION_PROMPT")), Nothing, testRow.Item("CALIBRATION_PROMPT")), If(IsDBNull(testRow.Item("BLASTER_TEXT")), Nothing, testRow.Item("BLASTER_TEXT")), If(IsDBNull(testRow.Item("OUTPUT_TO_5051")), Nothing, testRow.Item("OUTPUT_TO_5051")), If(IsDBNull(testRow.Item("CAL_INSTRUMENT")), Nothing, testRow.Item("CAL_INSTRUMENT")), If(IsDBNull(testRow.Item("DELAY_BEFORE_MEASUREMENT")), Nothing, testRow.Item("DELAY_BEFORE_MEASUREMENT")), If(IsDBNull(testRow.Item("PROCEED_ON_PASS")), Nothing, testRow.Item("PROCEED_ON_PASS")), If(IsDBNull(testRow.Item("PRINT_RESULTS")), Nothing, testRow.Item("PRINT_RESULTS")), If(IsDBNull(testRow.Item("NUMBER_OF_DECIMAL_PLACES")), Nothing, testRow.Item("NUMBER_OF_DECIMAL_PLACES")), If(IsDBNull(testRow.Item("METER_RANGE")), Nothing, testRow.Item("METER_RANGE")), If(IsDBNull(testRow.Item("FORMULATION")), Nothing, testRow.Item("FORMULATION")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, If(uuts = "", Nothing, uuts), Nothing, Nothing, Nothing)
                                        Next
                                    Catch e9 As Exception
                                        WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : an error occurred while inserting test from procedure " + procRow("PROCEDURE").ToString, logname)
                                        WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : " + procRow("PROCEDURE").ToString + " " + e9.ToString, logname)
                                    End Try

                                Catch e11 As Exception
                                    ' Every layout's Fill threw, so the file is logged as
                                    ' unrecognised and gets no test lines. The second entry
                                    ' records the exception from the first layout's Fill. The
                                    ' procedure still receives a QRef row below, with Acceptable
                                    ' still True because no test row was read.
                                    WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : an error occurred while converting procedure " + procRow("PROCEDURE") + " to SQL Format" + vbCrLf + "The procedure is not in a recognised format", logname)
                                    WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : " + procRow("PROCEDURE") + " " + e8.ToString, logname)

                                End Try

                            End Try
                        End Try

                    End Try

                    ' Advanced once per procedure whose file was found, whatever happened to its
                    ' instrument and test data, so the bar counts files processed rather than
                    ' files converted without error.
                    progBar.Value = progBar.Value + 1
                    Me.Update()
                    Me.Refresh()

                    'Insert procedure into qref
                    Try
                        ' Written last, after instrument and test data. By position against the
                        ' created Proc_QRef table, the values fill PROCEDURE through Stock Code,
                        ' Acceptable goes where Active sits and Now where Date_Created sits;
                        ' Prev_Proc and Created_By are not passed. A failure here is only logged,
                        ' so the instrument and test rows already written for the procedure
                        ' remain.
                        Me.Proc_QRefTableAdapter.InsertNewProc(procRow("PROCEDURE"), If(IsDBNull(procRow("DESCRIPTION")), Nothing, procRow("DESCRIPTION")), If(IsDBNull(procRow("MANUFACTURER")), Nothing, procRow("MANUFACTURER")), If(IsDBNull(procRow("MODEL")), Nothing, procRow("MODEL")), If(IsDBNull(procRow("VERSION")), Nothing, procRow("VERSION")), If(IsDBNull(procRow("IDNUMBER")), Nothing, procRow("IDNUMBER")), If(IsDBNull(procRow("Stock Code")), Nothing, procRow("Stock Code")), Acceptable, Now)
                    Catch in1 As Exception
                        WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : " + procRow("PROCEDURE") + " could not be inserted into QREF becuase " + in1.ToString, logname)
                    End Try
                    ' One more message pump after each imported procedure lets the progress and
                    ' status changes paint before the next file is opened.
                    Windows.Forms.Application.DoEvents()
                Else
                    ' A missing PROC file is logged and skipped, with no rows written and no
                    ' progress step.
                    WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : The file " + proclocation + "\" + filepath + " could not be found. This procedure has not been imported", logname)
                End If
            Else

                ' The number is already in Proc_QRef, so nothing is written for it.
                WriteLog(Now.ToString("yyyy-MM-dd HH-mm-ss") + " : Duplicate procedure for " + procRow("PROCEDURE") + " has been found, skipping", logname)
            End If

        Next
        ' dt was taken after the Qref.mdb check, so the elapsed time covers the worker load and
        ' the row loop. Example: 3725 seconds shows as 1:2:5, because the parts are not
        ' zero-padded; TimeSpan.Hours also leaves out whole days.
        Dim dt2 = Now - dt
        Me.Cursor = Cursors.Default
        MsgBox("Import took " + dt2.Hours.ToString + ":" + dt2.Minutes.ToString + ":" + dt2.Seconds.ToString)

    End Sub

    ''' <summary>
    ''' Builds the SQL Server connection string before the form is used, then requires a login. Only
    ''' the server address file is checked up front. If any of the other three files is missing,
    ''' opening it throws, and the Catch turns that into a message and an application exit.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Check the server address file is accessible for this computer
        If File.Exists("C:\ProCal\Programs\SQLServerAddress.dat") = False Then
            MsgBox("could Not find Server Settings, application closing")
            ' Application.Exit asks the message loop to close and then returns, so Exit Sub is
            ' what stops the rest of this handler from running.
            Application.Exit()
            Exit Sub
        End If

        'Create the SQLConnection String
        'set the data source to be the ip address of the server


        Try

            Dim LineText As String
            Dim objInputFile As System.IO.StreamReader
            ' Only the first line of each file is read and anything after it is ignored. The files
            ' are read in this order: server address, user name, password, database name.
            objInputFile = My.Computer.FileSystem.OpenTextFileReader("C:\ProCal\Programs\SQLServerAddress.dat")
            LineText = objInputFile.ReadLine

            'close the temp server file
            objInputFile.Close()

            Dim objInputFile2 As System.IO.StreamReader
            ' Unlike the address file, this one is not checked for existence first; a missing file
            ' throws and lands in the Catch below.
            objInputFile2 = My.Computer.FileSystem.OpenTextFileReader("C:\ProCal\Programs\SQLUserName.dat")
            Dim LineText2 As String
            LineText2 = objInputFile2.ReadLine

            'close the temp username file
            objInputFile2.Close()

            Dim objInputFile3 As System.IO.StreamReader
            objInputFile3 = My.Computer.FileSystem.OpenTextFileReader("C:\ProCal\Programs\SQLPassword.dat")
            Dim LineText3 As String
            LineText3 = objInputFile3.ReadLine

            'close the password file
            objInputFile3.Close()

            Dim objInputFile4 As System.IO.StreamReader
            objInputFile4 = My.Computer.FileSystem.OpenTextFileReader("C:\ProCal\Programs\SQLDBName.dat")
            Dim LineText4 As String
            LineText4 = objInputFile4.ReadLine


            'close the DBName file
            objInputFile4.Close()

            ' SqlConnectionStringBuilder quotes the four values as needed, so separators inside
            ' them do not split the string. Example: a server line S1 and a database line D1 give
            ' a string containing Data Source=S1 and Initial Catalog=D1 along with User ID and
            ' Password. checkTables reads the result back from My.Settings.
            Dim builder As New System.Data.SqlClient.SqlConnectionStringBuilder
            builder("Data Source") = LineText
            builder("Initial Catalog") = LineText4
            builder.Password = LineText3
            builder.UserID = LineText2
            My.Settings("SqlConnection") = builder.ToString

        Catch ex As Exception
            ' Any failure while reading the four files or building the string ends the application
            ' before the login loop is reached.
            MsgBox("An error occurred while loading settings and initialising the application. Please contact Cyvonia for further assistance")
            Application.Exit()
            Exit Sub
        End Try

        Try
            ' Shows a fresh modal LoginForm as many times as needed. The loop ends only when
            ' loggedin is True, and this handler never sets that flag itself.
            While loggedin = False
                Dim loginDialog As New LoginForm
                loginDialog.ShowDialog()
            End While

        Catch ex As Exception
            MsgBox("An error occurred while loading user data. Check connection to main server database")
            ' Environment.Exit ends the process at once with exit code 1, unlike the
            ' Application.Exit calls above, which only request a close.
            Environment.Exit(1)

        End Try

    End Sub

    ''' <summary>
    ''' Makes sure Proc_InstInfo, Proc_TestInfo and Proc_QRef exist on the configured server,
    ''' creating any that are missing, and returns True only if every check and create ran without
    ''' an exception. Progress runs from 0 to 6: three existence checks, then three create steps,
    ''' each counted whether or not a create was needed. The sleeps and refreshes run on the UI
    ''' thread, so the form is unresponsive until this returns.
    ''' </summary>
    Private Function checkTables() As Boolean

        'create variables to store whether the table exists or not in order to determine if it needs creation

        Dim infoRequiresCreation As Boolean = True
        Dim testRequiresCreation As Boolean = True
        ' Each flag starts True and is cleared only when OBJECT_ID returns a value, so a check
        ' that reads no row leaves its table marked for creation.
        Dim qrefRequiresCreation As Boolean = True

        Try

            'set up the progress bar for 6 processes
            progBar.Maximum = 6
            ' Maximum is reset here, and the import handler later sets its own Maximum from the
            ' index row count.
            progBar.Value = 0

            'First check if the tables exist in the database

            'Create a SQLCommand to ensure the Proc_InstInfo, Proc_TestInfo and Proc_QRef Database tables exist


            'check if Proc_InstInfo exists on the server


            lblStatus.Text = "Checking if Procedure Info table Exists"
            Me.Refresh()

            ' OBJECT_ID returns a single row holding NULL when no object of that name exists in
            ' the connected database, and the object's id otherwise. A DBNull value therefore
            ' means the table must be created.
            Dim cmdString As String = "SELECT OBJECT_ID('Proc_InstInfo')"

            ' One connection serves all checks and creates. It is built from the connection string
            ' written in MainForm_Load.
            Using con As New System.Data.SqlClient.SqlConnection(My.Settings("SqlConnection"))
                ' Each command and reader below is disposed before the next command runs, because
                ' by default a connection allows only one open reader at a time.
                con.Open()

                Using cmd As New SqlCommand(cmdString, con)
                    Using sdr As SqlDataReader = cmd.ExecuteReader()

                        If sdr.HasRows Then
                            While sdr.Read
                                If IsDBNull(sdr.GetValue(0)) Then
                                    ' The 100 ms pauses around the status changes slow the steps
                                    ' so the messages can be read. Removing them changes only the
                                    ' pacing.
                                    Thread.Sleep(100)
                                    lblStatus.Text = "Procedure Info table needs creation"
                                    Thread.Sleep(100)

                                Else
                                    'Table already exists
                                    infoRequiresCreation = False
                                    Thread.Sleep(100)
                                    lblStatus.Text = "Procedure Info table already exists"
                                    Thread.Sleep(100)

                                End If
                            End While
                        End If

                    End Using
                End Using

                'Update the progress bar
                progBar.Value = 1
                Me.Refresh()


                'Check if Proc_TestInfo exists

                lblStatus.Text = "Checking if Test Info Table Exists"
                Me.Refresh()

                cmdString = "SELECT OBJECT_ID('Proc_TestInfo')"
                ' Same pattern as the first check: DBNull leaves testRequiresCreation True, and
                ' any id clears it.
                Using cmd As New SqlCommand(cmdString, con)
                    Using sdr As SqlDataReader = cmd.ExecuteReader()

                        If sdr.HasRows Then
                            While sdr.Read
                                If IsDBNull(sdr.GetValue(0)) Then
                                    Thread.Sleep(100)
                                    lblStatus.Text = "Test Info Table needs creation"
                                    Thread.Sleep(100)
                                Else
                                    'Table already exists
                                    testRequiresCreation = False
                                    Thread.Sleep(100)
                                    lblStatus.Text = "Test Info Table already exists"
                                    Thread.Sleep(100)

                                End If
                            End While
                        End If

                    End Using
                End Using

                'Update the progress bar
                progBar.Value = 2
                Me.Refresh()


                'Check if Proc_QRef exists
                lblStatus.Text = "Checking if QREF Table Exists"
                cmdString = "SELECT OBJECT_ID('Proc_QRef')"
                ' Same pattern for Proc_QRef. This is the table the import's duplicate check and
                ' empty-target check read.
                Using cmd As New SqlCommand(cmdString, con)
                    Using sdr As SqlDataReader = cmd.ExecuteReader()

                        If sdr.HasRows Then
                            While sdr.Read
                                If IsDBNull(sdr.GetValue(0)) Then
                                    Thread.Sleep(100)
                                    lblStatus.Text = "QREF Table needs creation"
                                    Thread.Sleep(100)
                                Else
                                    'Table already exists
                                    qrefRequiresCreation = False
                                    Thread.Sleep(100)
                                    lblStatus.Text = "QREF Table already exists"
                                    Thread.Sleep(100)

                                End If
                            End While
                        End If

                    End Using
                End Using


                'update progress bar
                progBar.Value = 3
                Me.Refresh()

                'check states of tables in order to ensure they need to be created (create if missing)


                If infoRequiresCreation Then

                    ' The batch turns on ANSI_NULLS and QUOTED_IDENTIFIER and then creates the
                    ' table. Names such as [COMM(1)], [IDENT/STORES_NUMBER] and [5051TERM] contain
                    ' parentheses or a slash, or start with a digit, so every name is
                    ' bracket-quoted. The table is keyed on Proc_No, allowing one instrument row
                    ' per procedure.
                    cmdString = "SET ANSI_NULLS ON" + vbCrLf + vbCrLf + "SET QUOTED_IDENTIFIER ON" + vbCrLf + vbCrLf + "CREATE TABLE [dbo].[Proc_InstInfo](" + vbCrLf + vbTab + "[Proc_No] [int] NOT NULL," + vbCrLf + vbTab + "[INSTRUMENT_DESCRIPTION] [nvarchar](100) NULL," + vbCrLf + vbTab + "[MANUFACTURER] [nvarchar](100) NULL," + vbCrLf + vbTab + "[MODEL_NUMBER] [nvarchar](100) NULL," + vbCrLf + vbTab + "[VERSION_NUMBER] [nvarchar](20) NULL," + vbCrLf + vbTab + "[IDENT/STORES_NUMBER] [nvarchar](10) NULL," + vbCrLf + vbTab + "[IEEE_INTERPRETER_FILE] [nvarchar](20) NULL," + vbCrLf + vbTab + "[CUSTOM_UNCERT] [nvarchar](10) NULL," + vbCrLf + vbTab + "[COMM(1)] [nvarchar](80) NULL," + vbCrLf + vbTab + "[COMM(2)] [nvarchar](80) NULL," + vbCrLf + vbTab + "[COMM(3)] [nvarchar](80) NULL," + vbCrLf + vbTab + "[COMM(4)] [nvarchar](80) NULL," + vbCrLf + vbTab + "[COMM(5)] [nvarchar](80) NULL," + vbCrLf + vbTab + "[5051TERM] [nvarchar](10) NULL," + vbCrLf + vbTab + "[TOL_TITLE] [nvarchar](20) NULL," + vbCrLf + vbTab + "[TEST_VAL_TITLE] [nvarchar](20) NULL," + vbCrLf + vbTab + "[READING_TITLE] [nvarchar](20) NULL," + vbCrLf + vbTab + "[RESULT_OPT] [nvarchar](20) NULL," + vbCrLf + vbTab + "[IEEE_TRACE] [nvarchar](30) NULL," + vbCrLf + vbTab + "[SPARE(1)] [nvarchar](20) NULL," + vbCrLf + vbTab + "[SPARE(2)] [nvarchar](20) NULL," + vbCrLf + vbTab + "[SPARE(3)] [nvarchar](20) NULL," + vbCrLf + vbTab + "[SPARE(4)] [nvarchar](20) NULL," + vbCrLf + vbTab + "[SPARE(5)] [nvarchar](100) NULL," + vbCrLf + vbTab + "[ReportName] [nvarchar](80) NULL," + vbCrLf + vbTab + "[Notes] [nvarchar](max) NULL," + vbCrLf + vbTab + "[Uncert_State] [nvarchar](80) NULL," + vbCrLf + " CONSTRAINT [PK_Proc_InstInfo] PRIMARY KEY CLUSTERED " + vbCrLf + "(" + vbCrLf + vbTab + "[Proc_No] ASC" + vbCrLf + ")WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]" + vbCrLf + ") ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]" + vbCrLf

                    lblStatus.Text = "Creating Procedure Info Table"
                    Me.Refresh()
                    Thread.Sleep(100)
                    Using cmd As New SqlCommand(cmdString, con)
                        ' No transaction wraps the creates, so a table created before a later
                        ' failure stays. The next run finds it through OBJECT_ID and skips
                        ' creating it.
                        cmd.ExecuteNonQuery()
                    End Using

                    lblStatus.Text = "Procedure Info Table Created"
                    Me.Refresh()
                    Thread.Sleep(100)

                End If


                'updae progress bar
                progBar.Value = 4
                ' The step counts as done even when the table already existed and nothing was
                ' created.
                Me.Refresh()

                If testRequiresCreation Then
                    ' TestInfo_ID is an identity column and the primary key, so any number of test
                    ' lines can share a Proc_No. The column order here is the order that the
                    ' positions in the InsertTestLine calls line up with.
                    cmdString = "SET ANSI_NULLS ON" + vbCrLf + vbCrLf + "SET QUOTED_IDENTIFIER ON" + vbCrLf + vbCrLf + "CREATE TABLE [dbo].[Proc_TestInfo](" + vbCrLf + vbTab + "[TestInfo_ID] [int] IDENTITY(1,1) NOT NULL," + vbCrLf + vbTab + "[Proc_No] [int] NOT NULL," + vbCrLf + vbTab + "[TEST_NUMBER] [smallint] NULL," + vbCrLf + vbTab + "[TEST_FUNCTION] [nvarchar](2) NULL," + vbCrLf + vbTab + "[TEST_TYPE] [nvarchar](1) NULL," + vbCrLf + vbTab + "[TEST_TITLE] [nvarchar](100) NULL," + vbCrLf + vbTab + "[TEST_VALUE] [nvarchar](14) NULL," + vbCrLf + vbTab + "[INPUT_METHOD] [nvarchar](1) NULL," + vbCrLf + vbTab + "[FREQUENCY] [nvarchar](10) NULL," + vbCrLf + vbTab + "[UNCERTAINTIES] [nvarchar](10) NULL," + vbCrLf + vbTab + "[WAVEFORM] [nvarchar](1) NULL," + vbCrLf + vbTab + "[GRATICULE_HEIGHT] [nvarchar](2) NULL," + vbCrLf + vbTab + "[TOLERANCE(%)] [nvarchar](6) NULL," + vbCrLf + vbTab + "[TOLERANCE(+VALUE)] [nvarchar](10) NULL," + vbCrLf + vbTab + "[TOLERANCE(-VALUE)] [nvarchar](10) NULL," + vbCrLf + vbTab + "[INST_RANGE] [nvarchar](15) NULL," + vbCrLf + vbTab + "[%READING] [nvarchar](15) NULL," + vbCrLf + vbTab + "[%FULL_SCALE] [nvarchar](15) NULL," + vbCrLf + vbTab + "[INST_ZERO] [nvarchar](15) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(1)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(2)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(3)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(4)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(5)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(6)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(7)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(8)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(9)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_TO_INST(10)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[RS232_TO_INST(1)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[RS232_TO_INST(2)] [nvarchar](30) NULL," + vbCrLf + vbTab + "[IEEE_CAL_COMMAND] [nvarchar](30) NULL," + vbCrLf + vbTab + "[PROMPT_BEFORE_TEST] [nvarchar](1) NULL," + vbCrLf + vbTab + "[BEFORE_TEST_SCAN/TEXT] [nvarchar](255) NULL," + vbCrLf + vbTab + "[BEFORE_TEST_PROMPT] [nvarchar](255) NULL," + vbCrLf + vbTab + "[CALIBRATION_SCAN/TEXT] [nvarchar](255) NULL," + vbCrLf + vbTab + "[CALIBRATION_PROMPT] [nvarchar](255) NULL," + vbCrLf + vbTab + "[BLASTER_TEXT] [nvarchar](80) NULL," + vbCrLf + vbTab + "[OUTPUT_TO_5051] [nvarchar](15) NULL," + vbCrLf + vbTab + "[CAL_INSTRUMENT] [nvarchar](2) NULL," + vbCrLf + vbTab + "[DELAY_BEFORE_MEASUREMENT] [nvarchar](3) NULL," + vbCrLf + vbTab + "[PROCEED_ON_PASS] [nvarchar](2) NULL," + vbCrLf + vbTab + "[PRINT_RESULTS] [nvarchar](1) NULL," + vbCrLf + vbTab + "[NUMBER_OF_DECIMAL_PLACES] [nvarchar](2) NULL," + vbCrLf + vbTab + "[METER_RANGE] [nvarchar](10) NULL," + vbCrLf + vbTab + "[FORMULATION] [nvarchar](255) NULL," + vbCrLf + vbTab + "[Read_DP] [nvarchar](2) NULL," + vbCrLf + vbTab + "[AutoUnits] [nvarchar](1) NULL," + vbCrLf + vbTab + "[AutoUncerts] [nvarchar](1) NULL," + vbCrLf + vbTab + "[Noise] [nvarchar](10) NULL," + vbCrLf + vbTab + "[MinNoSamp] [nvarchar](5) NULL," + vbCrLf + vbTab + "[ExtConProg] [nvarchar](80) NULL," + vbCrLf + vbTab + "[ExtCalProg] [nvarchar](80) NULL," + vbCrLf + vbTab + "[ExtCalPerSpec] [nvarchar](10) NULL," + vbCrLf + vbTab + "[Readback Inst] [nvarchar](5) NULL," + vbCrLf + vbTab + "[Pre_Com] [nvarchar](max) NULL," + vbCrLf + vbTab + "[Post_Com] [nvarchar](max) NULL," + vbCrLf + vbTab + "[LabProcUncert] [nvarchar](80) NULL," + vbCrLf + vbTab + "[TraceUncertLine] [nvarchar](80) NULL," + vbCrLf + " CONSTRAINT [PK_Proc_TestInfo] PRIMARY KEY CLUSTERED " + vbCrLf + "(" + vbCrLf + vbTab + "[TestInfo_ID] ASC" + vbCrLf + ")WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]" + vbCrLf + ") ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]" + vbCrLf

                    lblStatus.Text = "Creating Test Info Table"
                    Me.Refresh()
                    Thread.Sleep(100)
                    Using cmd As New SqlCommand(cmdString, con)
                        cmd.ExecuteNonQuery()
                    End Using
                    lblStatus.Text = "Test Info Table Created"
                    Me.Refresh()
                    Thread.Sleep(100)

                End If


                'update progress bar
                progBar.Value = 5
                Me.Refresh()


                If qrefRequiresCreation Then
                    ' Proc_QRef is keyed on PROCEDURE, so each procedure number can appear only
                    ' once; the import's duplicate check reads this table by procedure number.
                    cmdString = "SET ANSI_NULLS ON" + vbCrLf + vbCrLf + "SET QUOTED_IDENTIFIER ON" + vbCrLf + vbCrLf + vbCrLf + "CREATE TABLE [dbo].[Proc_QRef](" + vbCrLf + vbTab + "[PROCEDURE] [int] NOT NULL," + vbCrLf + vbTab + "[DESCRIPTION] [nvarchar](100) NULL," + vbCrLf + vbTab + "[MANUFACTURER] [nvarchar](100) NULL," + vbCrLf + vbTab + "[MODEL] [nvarchar](100) NULL," + vbCrLf + vbTab + "[VERSION] [nvarchar](20) NULL," + vbCrLf + vbTab + "[IDNUMBER] [nvarchar](10) NULL," + vbCrLf + vbTab + "[Stock Code] [nvarchar](40) NULL," + vbCrLf + vbTab + "[Active] [bit] NULL," + vbCrLf + vbTab + "[Date_Created] [datetime] NULL," + vbCrLf + vbTab + "[Prev_Proc] [int] NULL," + vbCrLf + vbTab + "[Created_By] [nvarchar](50) NULL," + vbCrLf + " CONSTRAINT [PK_QRef] PRIMARY KEY CLUSTERED " + vbCrLf + "(" + vbCrLf + vbTab + "[PROCEDURE] ASC" + vbCrLf + ")WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]" + vbCrLf + ") ON [PRIMARY]" + vbCrLf
                    lblStatus.Text = "Creating QREF Table"
                    Me.Refresh()
                    Thread.Sleep(100)
                    Using cmd As New SqlCommand(cmdString, con)
                        cmd.ExecuteNonQuery()
                    End Using
                    lblStatus.Text = "QREF Table Created"
                    Me.Refresh()
                    Thread.Sleep(100)

                End If

                'update progress bar
                progBar.Value = 6
                Me.Refresh()

                'end the sql connection
                con.Close()

            End Using

            ' Reached only when every step ran; by now the Using block has closed the connection.
            Return True

        Catch ex As Exception
            ' Any SQL or connection error shows the full exception and then its message, sets the
            ' status text, and returns False. The caller then logs the failure and stops the
            ' import.
            MsgBox(ex.ToString)
            MsgBox(ex.Message)
            Me.Refresh()
            lblStatus.Text = "An error occurred while checking tables on Server"
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs on the worker thread started by the import handler. It fills AccessQrefDataSet.INSTINFO
    ''' from the Qref.mdb named in the adapter's connection string, which is set just before the
    ''' thread starts. It then sets qrefloaded on success or qrefloadfailed on any exception, and
    ''' the handler's wait loop polls those flags.
    ''' </summary>
    Sub LoadQref()
        Try
            Me.accessINSTINFOTableAdapter.Fill(Me.AccessQrefDataSet.INSTINFO)
            ' Set only after Fill returns, so the handler never reads INSTINFO while it is still
            ' being filled.
            qrefloaded = True

        Catch ex As Exception
            ' The message boxes are shown on the worker thread before the failure flag is set, so
            ' the handler's wait loop keeps polling until both boxes are dismissed.
            MsgBox(ex.ToString)
            MsgBox(ex.Message)
            qrefloadfailed = True

        End Try
    End Sub

End Class
