Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Procedure_Converter
Imports Xunit

' "Convert Procedures to SQL", pressed on MainForm after logging in, with the fixture procedure folder and the stand-in.
Public Class ConversionTests
    ''' <summary>
    ''' ConvertsTheFixtureFolder's expected counts depend on this folder: seven procedures are found
    ''' and five reach Proc_QRef.
    ''' </summary>
    Private Shared ReadOnly Fixtures As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")

    ' Logs in, presses the button once and hands back every message box shown; then hands the form to afterwards.
    Private Shared Function Convert(Optional afterwards As Action(Of MainForm) = Nothing) As List(Of String)
        Dim messages As List(Of String) = Nothing
        Ui.Run(Sub(ui)
                   ui.LoginSteps.Enqueue(Ui.LogIn("admin", "admin123"))
                   Dim main = ui.OpenMainForm()
                   main.btnImportProcedures.PerformClick()
                   messages = ui.Messages
                   ' Runs inside the same lambda as the click, so it sees the form exactly as the
                   ' click left it. AQrefThatIsNoAccessFileFailsToLoad reads the cursor this way.
                   If afterwards IsNot Nothing Then afterwards(main)
               End Sub)
        Return messages
    End Function

    <Fact>
    Public Sub ConvertsTheFixtureFolder()
        Using lab As New Lab(Fixtures)
            ' Filled inside the lambda and asserted only after it returns.
            Dim count = "", progress = 0, maximum = 0
            Dim messages As List(Of String) = Nothing
            Ui.Run(Sub(ui)
                       ui.LoginSteps.Enqueue(Ui.LogIn("admin", "admin123"))
                       Dim main = ui.OpenMainForm()
                       main.btnImportProcedures.PerformClick()
                       count = main.lblProcCount.Text
                       progress = main.progBar.Value
                       maximum = main.progBar.Maximum
                       messages = ui.Messages
                   End Sub)
            Assert.Equal("Found 7 procedure(s) to import", count)
            ' The bar ends at 5 of 7, matching the five procedures written to Proc_QRef against
            ' the seven found.
            Assert.Equal({5, 7}, {progress, maximum})
            Assert.Matches("^Import took \d+:\d+:\d+$", Assert.Single(messages))

            ' Sorting by PROCEDURE fixes the indices used below: qref(1) is 102, whose Stock Code
            ' is null, and qref(2) is 103, whose MANUFACTURER and VERSION are null.
            Dim qref = lab.Query("SELECT [PROCEDURE], MANUFACTURER, VERSION, [Stock Code], Active, Date_Created FROM dbo.Proc_QRef").Select("", "PROCEDURE")
            Assert.Equal({101, 102, 103, 104, 106}, qref.Select(Function(r) CInt(r("PROCEDURE"))))
            Assert.Equal({False, True, False, True, True}, qref.Select(Function(r) CBool(r("Active"))))
            ' Date_Created must fall within the five minutes before the assertion, so it is set
            ' during this import.
            Assert.All(qref, Sub(r) Assert.InRange(CDate(r("Date_Created")), Now.AddMinutes(-5), Now))
            Assert.Equal(DBNull.Value, qref(1)("Stock Code"))
            Assert.Equal({DBNull.Value, DBNull.Value}, {qref(2)("MANUFACTURER"), qref(2)("VERSION")})

            ' 106 is in Proc_QRef but missing here, which agrees with the log line about failing
            ' to insert 106 into ProcInstrumentInformation.
            Dim inst = lab.Query("SELECT Proc_No, INSTRUMENT_DESCRIPTION, [SPARE(5)], Notes, Uncert_State FROM dbo.Proc_InstInfo").Select("", "Proc_No")
            Assert.Equal({101, 102, 103, 104}, inst.Select(Function(r) CInt(r("Proc_No"))))
            ' Ordinals 1 to 4 are INSTRUMENT_DESCRIPTION, SPARE(5), Notes and Uncert_State.
            ' inst(0) is 101 and inst(3) is 104.
            Assert.Equal({"c01-101", DBNull.Value, DBNull.Value, "c26-101"}, {inst(0)(1), inst(0)(2), inst(0)(3), inst(0)(4)})
            Assert.Equal({"c01-104", "c23-104", DBNull.Value, DBNull.Value}, {inst(3)(1), inst(3)(2), inst(3)(3), inst(3)(4)})

            ' Sorted by procedure, then test number: 101 has three tests, 102 two, 103 three and
            ' 104 two. So tests(3) is 102's first test, tests(5) and tests(6) are 103's first two,
            ' and tests(8) is 104's first.
            Dim tests = lab.Query("SELECT Proc_No, TEST_NUMBER, TEST_TYPE, Pre_Com, Post_Com, [Readback Inst], Read_DP, FORMULATION, LabProcUncert, [IEEE_TO_INST(1)], [IEEE_TO_INST(2)], [IEEE_TO_INST(9)], [IEEE_TO_INST(10)] FROM dbo.Proc_TestInfo").Select("", "Proc_No, TEST_NUMBER")
            Assert.Equal({101, 101, 101, 102, 102, 103, 103, 103, 104, 104}, tests.Select(Function(r) CInt(r("Proc_No"))))
            Assert.Equal({"Check leads" + vbCrLf + "IEEE_INST_1 : RST" + vbCrLf + "UUT 5", DBNull.Value, "UUT 7"}, tests.Take(3).Select(Function(r) r("Pre_Com")))
            Assert.Equal("0.01", tests(0)("LabProcUncert"))
            Assert.Equal({"Warm up 30 min" + vbCrLf, "RB2", "Switch off"}, {tests(3)("Pre_Com"), tests(3)("Readback Inst"), tests(3)("Post_Com")})
            Assert.Equal({"IEEE_INST_2 : FREQ 1000" + vbCrLf, "3", "X"}, {tests(5)("Pre_Com"), tests(5)("Read_DP"), tests(6)("TEST_TYPE")})
            Assert.Equal({"UUT 2", "V*2"}, {tests(8)("Pre_Com"), tests(8)("FORMULATION")})
            ' Ordinals 9 to 12 are the four IEEE_TO_INST columns, which are null in every test
            ' row.
            Assert.All(tests, Sub(r) Assert.Equal({DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value}, {r(9), r(10), r(11), r(12)}))

            ' Single requires exactly one ProcedureLog_ file under the lab folder's
            ' C:/ProCal/Programs.
            Dim log = File.ReadAllText(Directory.GetFiles(Path.Combine(lab.Folder, "C:", "ProCal", "Programs"), "ProcedureLog_*.txt").Single())
            Assert.Contains("PROC105.mdb could not be found", log)
            Assert.Contains("Duplicate procedure for 101 has been found", log)
            Assert.Contains("Failed to insert data from 106 Into ProcInstrumentInformation", log)
            Assert.Contains("converting procedure 106 to SQL Format" + vbCrLf + "The procedure is not in a recognised format", log)
        End Using
    End Sub

    <Fact>
    Public Sub ASecondImportIsRefused()
        Using lab As New Lab(Fixtures)
            ' The first import's messages are discarded. Only the second run's messages are
            ' compared.
            Convert()
            Assert.Equal({"Procedures already exist in the SQL Database. Please contact Cyvonia for assistance"}, Convert())
            ' Still five rows, so the refused second run wrote nothing.
            Assert.Equal(5, lab.Query("SELECT [PROCEDURE] FROM dbo.Proc_QRef").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AFolderWithoutQrefIsRefused()
        ' A fresh, empty temporary folder, so no Qref.mdb exists. The expected message joins
        ' folder and file name with a backslash whatever the platform.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Using lab As New Lab(folder)
            Assert.Equal({"The previous Qref.mdb file could not be located in " + folder + "\Qref.mdb . Please confirm that this file is accessible from this computer"}, Convert())
        End Using
    End Sub

    <Fact>
    Public Sub AQrefThatIsNoAccessFileFailsToLoad()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        ' Plain text under the Access file name. Off Windows, the Fill above rejects it with
        ' "Unrecognized database format" because mdb-export fails on it.
        File.WriteAllText(Path.Combine(folder, "Qref.mdb"), "not an Access database")
        Using lab As New Lab(folder)
            Dim cursor As Cursor = Nothing
            Dim messages = Convert(Sub(main) cursor = main.Cursor)
            ' After the failure the form's cursor must be back to the default.
            Assert.Equal(Cursors.Default, cursor)
            Assert.Equal("Failed to load data from legacy QREF database. Please contact Cyvonia for assistance", messages.Last())
            ' The first message carries the underlying exception text and the last is the generic
            ' failure. How many messages appear in between is not checked.
            Assert.Contains("Unrecognized database format", messages.First())
            ' The failed load leaves Proc_QRef empty.
            Assert.Equal(0, lab.Query("SELECT [PROCEDURE] FROM dbo.Proc_QRef").Rows.Count)
        End Using
    End Sub
End Class
