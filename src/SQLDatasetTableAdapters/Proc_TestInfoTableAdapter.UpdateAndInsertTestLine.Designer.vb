Namespace SQLDatasetTableAdapters
    
    Partial Public Class Proc_TestInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Proc_No As String, ByVal TEST_NUMBER As Global.System.Nullable(Of Short), ByVal TEST_FUNCTION As String, ByVal TEST_TYPE As String, ByVal TEST_TITLE As String, ByVal TEST_VALUE As String, ByVal INPUT_METHOD As String, ByVal FREQUENCY As String, ByVal UNCERTAINTIES As String, ByVal WAVEFORM As String, ByVal GRATICULE_HEIGHT As String, ByVal p1 As String, ByVal p4 As String, ByVal p7 As String, ByVal INST_RANGE As String, ByVal p10 As String, ByVal p13 As String, ByVal INST_ZERO As String, ByVal p16 As String, ByVal p19 As String, ByVal p22 As String, ByVal p25 As String, ByVal p28 As String, ByVal p31 As String, ByVal p34 As String, ByVal p37 As String, ByVal p40 As String, ByVal p43 As String, ByVal p46 As String, ByVal p49 As String, ByVal IEEE_CAL_COMMAND As String, ByVal PROMPT_BEFORE_TEST As String, ByVal p52 As String, ByVal BEFORE_TEST_PROMPT As String, ByVal p55 As String, ByVal CALIBRATION_PROMPT As String, ByVal BLASTER_TEXT As String, ByVal OUTPUT_TO_5051 As String, ByVal CAL_INSTRUMENT As String, ByVal DELAY_BEFORE_MEASUREMENT As String, ByVal PROCEED_ON_PASS As String, ByVal PRINT_RESULTS As String, ByVal NUMBER_OF_DECIMAL_PLACES As String, ByVal METER_RANGE As String, ByVal FORMULATION As String, ByVal Read_DP As String, ByVal AutoUnits As String, ByVal AutoUncerts As String, ByVal Noise As String, ByVal MinNoSamp As String, ByVal ExtConProg As String, ByVal ExtCalProg As String, ByVal ExtCalPerSpec As String, ByVal Readback_Inst As String, ByVal Pre_Com As String, ByVal Post_Com As String, ByVal LabProcUncert As String, ByVal TraceUncertLine As String, ByVal Original_TestInfo_ID As Integer, ByVal Original_Proc_No As String, ByVal Original_TEST_NUMBER As Global.System.Nullable(Of Short), ByVal Original_TEST_FUNCTION As String, ByVal Original_TEST_TYPE As String, ByVal Original_TEST_TITLE As String, ByVal Original_TEST_VALUE As String, ByVal Original_INPUT_METHOD As String, ByVal Original_FREQUENCY As String, ByVal Original_UNCERTAINTIES As String, ByVal Original_WAVEFORM As String, ByVal Original_GRATICULE_HEIGHT As String, ByVal p2 As String, ByVal p5 As String, ByVal p8 As String, ByVal Original_INST_RANGE As String, ByVal p11 As String, ByVal p14 As String, ByVal Original_INST_ZERO As String, ByVal p17 As String, ByVal p20 As String, ByVal p23 As String, ByVal p26 As String, ByVal p29 As String, ByVal p32 As String, ByVal p35 As String, ByVal p38 As String, ByVal p41 As String, ByVal p44 As String, ByVal p47 As String, ByVal p50 As String, ByVal Original_IEEE_CAL_COMMAND As String, ByVal Original_PROMPT_BEFORE_TEST As String, ByVal p53 As String, ByVal Original_BEFORE_TEST_PROMPT As String, ByVal p56 As String, ByVal Original_CALIBRATION_PROMPT As String, ByVal Original_BLASTER_TEXT As String, ByVal Original_OUTPUT_TO_5051 As String, ByVal Original_CAL_INSTRUMENT As String, ByVal Original_DELAY_BEFORE_MEASUREMENT As String, ByVal Original_PROCEED_ON_PASS As String, ByVal Original_PRINT_RESULTS As String, ByVal Original_NUMBER_OF_DECIMAL_PLACES As String, ByVal Original_METER_RANGE As String, ByVal Original_FORMULATION As String, ByVal Original_Read_DP As String, ByVal Original_AutoUnits As String, ByVal Original_AutoUncerts As String, ByVal Original_Noise As String, ByVal Original_MinNoSamp As String, ByVal Original_ExtConProg As String, ByVal Original_ExtCalProg As String, ByVal Original_ExtCalPerSpec As String, ByVal Original_Readback_Inst As String, ByVal Original_LabProcUncert As String, ByVal Original_TraceUncertLine As String) As Integer
            Return Me.Update(Proc_No, TEST_NUMBER, TEST_FUNCTION, TEST_TYPE, TEST_TITLE, TEST_VALUE, INPUT_METHOD, FREQUENCY, UNCERTAINTIES, WAVEFORM, GRATICULE_HEIGHT, p1, p4, p7, INST_RANGE, p10, p13, INST_ZERO, p16, p19, p22, p25, p28, p31, p34, p37, p40, p43, p46, p49, IEEE_CAL_COMMAND, PROMPT_BEFORE_TEST, p52, BEFORE_TEST_PROMPT, p55, CALIBRATION_PROMPT, BLASTER_TEXT, OUTPUT_TO_5051, CAL_INSTRUMENT, DELAY_BEFORE_MEASUREMENT, PROCEED_ON_PASS, PRINT_RESULTS, NUMBER_OF_DECIMAL_PLACES, METER_RANGE, FORMULATION, Read_DP, AutoUnits, AutoUncerts, Noise, MinNoSamp, ExtConProg, ExtCalProg, ExtCalPerSpec, Readback_Inst, Pre_Com, Post_Com, LabProcUncert, TraceUncertLine, Original_TestInfo_ID, Original_Proc_No, Original_TEST_NUMBER, Original_TEST_FUNCTION, Original_TEST_TYPE, Original_TEST_TITLE, Original_TEST_VALUE, Original_INPUT_METHOD, Original_FREQUENCY, Original_UNCERTAINTIES, Original_WAVEFORM, Original_GRATICULE_HEIGHT, p2, p5, p8, Original_INST_RANGE, p11, p14, Original_INST_ZERO, p17, p20, p23, p26, p29, p32, p35, p38, p41, p44, p47, p50, Original_IEEE_CAL_COMMAND, Original_PROMPT_BEFORE_TEST, p53, Original_BEFORE_TEST_PROMPT, p56, Original_CALIBRATION_PROMPT, Original_BLASTER_TEXT, Original_OUTPUT_TO_5051, Original_CAL_INSTRUMENT, Original_DELAY_BEFORE_MEASUREMENT, Original_PROCEED_ON_PASS, Original_PRINT_RESULTS, Original_NUMBER_OF_DECIMAL_PLACES, Original_METER_RANGE, Original_FORMULATION, Original_Read_DP, Original_AutoUnits, Original_AutoUncerts, Original_Noise, Original_MinNoSamp, Original_ExtConProg, Original_ExtCalProg, Original_ExtCalPerSpec, Original_Readback_Inst, Original_LabProcUncert, Original_TraceUncertLine, Original_TestInfo_ID)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertTestLine(ByVal Proc_No As Short, ByVal TEST_NUMBER As Global.System.Nullable(Of Short), ByVal TEST_FUNCTION As String, ByVal TEST_TYPE As String, ByVal TEST_TITLE As String, ByVal TEST_VALUE As String, ByVal INPUT_METHOD As String, ByVal FREQUENCY As String, ByVal UNCERTAINTIES As String, ByVal WAVEFORM As String, ByVal GRATICULE_HEIGHT As String, ByVal p1 As String, ByVal p4 As String, ByVal p7 As String, ByVal INST_RANGE As String, ByVal p10 As String, ByVal p13 As String, ByVal INST_ZERO As String, ByVal p16 As String, ByVal p19 As String, ByVal p22 As String, ByVal p25 As String, ByVal p28 As String, ByVal p31 As String, ByVal p34 As String, ByVal p37 As String, ByVal p40 As String, ByVal p43 As String, ByVal p46 As String, ByVal p49 As String, ByVal IEEE_CAL_COMMAND As String, ByVal PROMPT_BEFORE_TEST As String, ByVal p52 As String, ByVal BEFORE_TEST_PROMPT As String, ByVal p55 As String, ByVal CALIBRATION_PROMPT As String, ByVal BLASTER_TEXT As String, ByVal OUTPUT_TO_5051 As String, ByVal CAL_INSTRUMENT As String, ByVal DELAY_BEFORE_MEASUREMENT As String, ByVal PROCEED_ON_PASS As String, ByVal PRINT_RESULTS As String, ByVal NUMBER_OF_DECIMAL_PLACES As String, ByVal METER_RANGE As String, ByVal FORMULATION As String, ByVal Read_DP As String, ByVal AutoUnits As String, ByVal AutoUncerts As String, ByVal Noise As String, ByVal MinNoSamp As String, ByVal ExtConProg As String, ByVal ExtCalProg As String, ByVal ExtCalPerSpec As String, ByVal Readback_Inst As String, ByVal Pre_Com As String, ByVal Post_Com As String, ByVal LabProcUncert As String, ByVal TraceUncertLine As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Proc_No,Short)
            If (TEST_NUMBER.HasValue = true) Then
                command.Parameters(1).Value = CType(TEST_NUMBER.Value,Short)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (TEST_FUNCTION Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(TEST_FUNCTION,String)
            End If
            If (TEST_TYPE Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(TEST_TYPE,String)
            End If
            If (TEST_TITLE Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(TEST_TITLE,String)
            End If
            If (TEST_VALUE Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(TEST_VALUE,String)
            End If
            If (INPUT_METHOD Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(INPUT_METHOD,String)
            End If
            If (FREQUENCY Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(FREQUENCY,String)
            End If
            If (UNCERTAINTIES Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(UNCERTAINTIES,String)
            End If
            If (WAVEFORM Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(WAVEFORM,String)
            End If
            If (GRATICULE_HEIGHT Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(GRATICULE_HEIGHT,String)
            End If
            If (p1 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(p1,String)
            End If
            If (p4 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(p4,String)
            End If
            If (p7 Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(p7,String)
            End If
            If (INST_RANGE Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(INST_RANGE,String)
            End If
            If (p10 Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(p10,String)
            End If
            If (p13 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(p13,String)
            End If
            If (INST_ZERO Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(INST_ZERO,String)
            End If
            If (p16 Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(p16,String)
            End If
            If (p19 Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(p19,String)
            End If
            If (p22 Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(p22,String)
            End If
            If (p25 Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(p25,String)
            End If
            If (p28 Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(p28,String)
            End If
            If (p31 Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(p31,String)
            End If
            If (p34 Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(p34,String)
            End If
            If (p37 Is Nothing) Then
                command.Parameters(25).Value = Global.System.DBNull.Value
            Else
                command.Parameters(25).Value = CType(p37,String)
            End If
            If (p40 Is Nothing) Then
                command.Parameters(26).Value = Global.System.DBNull.Value
            Else
                command.Parameters(26).Value = CType(p40,String)
            End If
            If (p43 Is Nothing) Then
                command.Parameters(27).Value = Global.System.DBNull.Value
            Else
                command.Parameters(27).Value = CType(p43,String)
            End If
            If (p46 Is Nothing) Then
                command.Parameters(28).Value = Global.System.DBNull.Value
            Else
                command.Parameters(28).Value = CType(p46,String)
            End If
            If (p49 Is Nothing) Then
                command.Parameters(29).Value = Global.System.DBNull.Value
            Else
                command.Parameters(29).Value = CType(p49,String)
            End If
            If (IEEE_CAL_COMMAND Is Nothing) Then
                command.Parameters(30).Value = Global.System.DBNull.Value
            Else
                command.Parameters(30).Value = CType(IEEE_CAL_COMMAND,String)
            End If
            If (PROMPT_BEFORE_TEST Is Nothing) Then
                command.Parameters(31).Value = Global.System.DBNull.Value
            Else
                command.Parameters(31).Value = CType(PROMPT_BEFORE_TEST,String)
            End If
            If (p52 Is Nothing) Then
                command.Parameters(32).Value = Global.System.DBNull.Value
            Else
                command.Parameters(32).Value = CType(p52,String)
            End If
            If (BEFORE_TEST_PROMPT Is Nothing) Then
                command.Parameters(33).Value = Global.System.DBNull.Value
            Else
                command.Parameters(33).Value = CType(BEFORE_TEST_PROMPT,String)
            End If
            If (p55 Is Nothing) Then
                command.Parameters(34).Value = Global.System.DBNull.Value
            Else
                command.Parameters(34).Value = CType(p55,String)
            End If
            If (CALIBRATION_PROMPT Is Nothing) Then
                command.Parameters(35).Value = Global.System.DBNull.Value
            Else
                command.Parameters(35).Value = CType(CALIBRATION_PROMPT,String)
            End If
            If (BLASTER_TEXT Is Nothing) Then
                command.Parameters(36).Value = Global.System.DBNull.Value
            Else
                command.Parameters(36).Value = CType(BLASTER_TEXT,String)
            End If
            If (OUTPUT_TO_5051 Is Nothing) Then
                command.Parameters(37).Value = Global.System.DBNull.Value
            Else
                command.Parameters(37).Value = CType(OUTPUT_TO_5051,String)
            End If
            If (CAL_INSTRUMENT Is Nothing) Then
                command.Parameters(38).Value = Global.System.DBNull.Value
            Else
                command.Parameters(38).Value = CType(CAL_INSTRUMENT,String)
            End If
            If (DELAY_BEFORE_MEASUREMENT Is Nothing) Then
                command.Parameters(39).Value = Global.System.DBNull.Value
            Else
                command.Parameters(39).Value = CType(DELAY_BEFORE_MEASUREMENT,String)
            End If
            If (PROCEED_ON_PASS Is Nothing) Then
                command.Parameters(40).Value = Global.System.DBNull.Value
            Else
                command.Parameters(40).Value = CType(PROCEED_ON_PASS,String)
            End If
            If (PRINT_RESULTS Is Nothing) Then
                command.Parameters(41).Value = Global.System.DBNull.Value
            Else
                command.Parameters(41).Value = CType(PRINT_RESULTS,String)
            End If
            If (NUMBER_OF_DECIMAL_PLACES Is Nothing) Then
                command.Parameters(42).Value = Global.System.DBNull.Value
            Else
                command.Parameters(42).Value = CType(NUMBER_OF_DECIMAL_PLACES,String)
            End If
            If (METER_RANGE Is Nothing) Then
                command.Parameters(43).Value = Global.System.DBNull.Value
            Else
                command.Parameters(43).Value = CType(METER_RANGE,String)
            End If
            If (FORMULATION Is Nothing) Then
                command.Parameters(44).Value = Global.System.DBNull.Value
            Else
                command.Parameters(44).Value = CType(FORMULATION,String)
            End If
            If (Read_DP Is Nothing) Then
                command.Parameters(45).Value = Global.System.DBNull.Value
            Else
                command.Parameters(45).Value = CType(Read_DP,String)
            End If
            If (AutoUnits Is Nothing) Then
                command.Parameters(46).Value = Global.System.DBNull.Value
            Else
                command.Parameters(46).Value = CType(AutoUnits,String)
            End If
            If (AutoUncerts Is Nothing) Then
                command.Parameters(47).Value = Global.System.DBNull.Value
            Else
                command.Parameters(47).Value = CType(AutoUncerts,String)
            End If
            If (Noise Is Nothing) Then
                command.Parameters(48).Value = Global.System.DBNull.Value
            Else
                command.Parameters(48).Value = CType(Noise,String)
            End If
            If (MinNoSamp Is Nothing) Then
                command.Parameters(49).Value = Global.System.DBNull.Value
            Else
                command.Parameters(49).Value = CType(MinNoSamp,String)
            End If
            If (ExtConProg Is Nothing) Then
                command.Parameters(50).Value = Global.System.DBNull.Value
            Else
                command.Parameters(50).Value = CType(ExtConProg,String)
            End If
            If (ExtCalProg Is Nothing) Then
                command.Parameters(51).Value = Global.System.DBNull.Value
            Else
                command.Parameters(51).Value = CType(ExtCalProg,String)
            End If
            If (ExtCalPerSpec Is Nothing) Then
                command.Parameters(52).Value = Global.System.DBNull.Value
            Else
                command.Parameters(52).Value = CType(ExtCalPerSpec,String)
            End If
            If (Readback_Inst Is Nothing) Then
                command.Parameters(53).Value = Global.System.DBNull.Value
            Else
                command.Parameters(53).Value = CType(Readback_Inst,String)
            End If
            If (Pre_Com Is Nothing) Then
                command.Parameters(54).Value = Global.System.DBNull.Value
            Else
                command.Parameters(54).Value = CType(Pre_Com,String)
            End If
            If (Post_Com Is Nothing) Then
                command.Parameters(55).Value = Global.System.DBNull.Value
            Else
                command.Parameters(55).Value = CType(Post_Com,String)
            End If
            If (LabProcUncert Is Nothing) Then
                command.Parameters(56).Value = Global.System.DBNull.Value
            Else
                command.Parameters(56).Value = CType(LabProcUncert,String)
            End If
            If (TraceUncertLine Is Nothing) Then
                command.Parameters(57).Value = Global.System.DBNull.Value
            Else
                command.Parameters(57).Value = CType(TraceUncertLine,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
