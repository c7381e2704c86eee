' Configures the spectrum instrument and the oscilloscope used by the tester, and exchanges
' line-based messages with the jig over a serial port. SpecSet and EquipSet each open an
' instrument and push a fixed command sequence. Every command helper returns a result string, and
' only "PASS" counts as success; each step's outcome is appended to txbWindow as a running log.
' EquipSet ends by calling RF_Setting, which, like MC_Setting and EP_Setting, chains
' single-command scope helpers fed from one group of trigger, time, delay, channel, unit and scale
' controls. The top-level setup functions and SendData return True on failure, while the
' single-command helpers return True on success, so callers must check which convention applies.
' SendData and PollingReceiveData form a write-then-read pair on JigSerial, and the raw reply is
' kept in the shared rxMessage field.
Imports System.Math
Imports System.IO.File
Imports System.IO.Ports
Imports System.Threading
Imports MySql.Data.MySqlClient
Imports M2Mqtt
Imports uPLibrary.Networking.M2Mqtt


#Region "Namespace Delcaration"
#End Region

#Region "Main Window"
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#End Region

#Region "FTS Variables Declaration"
    ''' <summary>
    ''' Log target for every instrument step in this file, each written with AppendText. It must be
    ''' assigned before any setup function runs, because a Nothing reference throws on the first log
    ''' line.
    ''' </summary>
    Public txbWindow As TextBox
    ''' <summary>
    ''' Holds the connection type that SpecConnectSelect returns for the spectrum ID. SpecSet treats
    ''' -1 as "no instrument connected", sends its command list only for ConnectList.USB, and
    ''' rejects any other value after opening.
    ''' </summary>
    Private ConnectSelect As Short

#End Region
    ''' <summary>
    ''' Last raw line read from JigSerial. PollingReceiveData fills it before calling ParsingData,
    ''' which takes no arguments. It resets the field to an empty string on a timeout or error so an
    ''' old reply cannot be parsed again.
    ''' </summary>
    Private rxMessage As String

    ''' <summary>
    ''' Form controls read by the setup functions. The RF, MC and EP groups each supply an Auto
    ''' sweep radio button, a trigger level, time scale and delay text, a channel number, a
    ''' volt/ampere radio button and a vertical scale for their scope stage.
    ''' </summary>
    Friend WithEvents txbSpecID As System.Windows.Forms.TextBox
    Friend WithEvents txbScopeID As System.Windows.Forms.TextBox
    Friend WithEvents txbMCFVtime As System.Windows.Forms.TextBox
    Friend WithEvents rdbMCTrAuto As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMCUnitV As System.Windows.Forms.RadioButton
    Friend WithEvents nudMCScale As System.Windows.Forms.NumericUpDown
    Friend WithEvents txbMCFVDelay As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Serial link to the jig. SendData and PollingReceiveData check IsOpen and refuse to use the
    ''' port when it is closed; neither of them opens it.
    ''' </summary>
    Friend WithEvents JigSerial As System.IO.Ports.SerialPort
    Friend WithEvents rdbEPTrAuto As System.Windows.Forms.RadioButton
    Friend WithEvents txbEPFVtime As System.Windows.Forms.TextBox
    Friend WithEvents txbEPFVDelay As System.Windows.Forms.TextBox
    Friend WithEvents nudEPScale As System.Windows.Forms.NumericUpDown
    Friend WithEvents rdbEPUnitV As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRFTrAuto As System.Windows.Forms.RadioButton
    Friend WithEvents txbRFtime As System.Windows.Forms.TextBox
    Friend WithEvents txbRFDelay As System.Windows.Forms.TextBox
    Friend WithEvents nudRFScale As System.Windows.Forms.NumericUpDown
    Friend WithEvents rdbRFUnitV As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Span, centre frequency and RBW text is inserted into spectrum commands exactly as typed,
    ''' with MHz, kHz or MHz appended, so these boxes must hold plain numbers.
    ''' </summary>
    Friend WithEvents txbSpan As System.Windows.Forms.TextBox
    Friend WithEvents txbFrStep1 As System.Windows.Forms.TextBox
    Friend WithEvents txbRBW As System.Windows.Forms.TextBox
    Friend WithEvents nudRFCh As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRFTrgLv As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMCFVTrgLv As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMCCh As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudEPFVTrgLv As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudEPCh As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Timeouts passed to ScopeOpen and SpecOpen when the connections are opened. The scope value
    ''' is converted from Value, the spectrum value from Text.
    ''' </summary>
    Friend WithEvents nudScTimeout As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSpTimeout As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Returns True on failure. It looks up the connection type, opens the instrument, and on a USB
    ''' connection sends the full setup list. A failed command does not stop the sequence: ErrorAt
    ''' records it and the remaining commands are still sent, so one bad setting leaves the others
    ''' applied. A GPIB connection sends no commands and returns False.
    ''' </summary>
    Private Function SpecSet() As Boolean
        Dim Result As String
        Dim ErrorAt As Boolean = False
        ConnectSelect = SpecConnectSelect(txbSpecID.Text)

        If ConnectSelect = -1 Then
            MsgBox("연결된 Spectrum 이 존재하지 않습니다. 연결을 확인하여 주십시오.", MsgBoxStyle.Critical)
            Return True
        End If

        ' CInt on the control's text rounds half to even and throws on non-numeric text; for
        ' example, "2.5" becomes 2.
        Result = SpecOpen(txbSpecID.Text, CInt(nudSpTimeout.Text))
        txbWindow.AppendText("Spectrum Data:" & Result & vbCrLf)
        ' Only the exact reply "FAIL" stops here. Any other string from SpecOpen is logged and
        ' treated as an open connection.
        If Result = "FAIL" Then
            MsgBox("Spectrum 연결에 실패했습니다.", MsgBoxStyle.Critical, Program_Name & Program_Version)
            Return True
        End If

        If ConnectSelect = ConnectList.USB Then
            ' *CLS runs first so status left over from earlier use does not mix with the replies
            ' to the setup commands that follow.
            Result = RunCommand("*CLS")
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Data initialization Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Data initialization:" & Result & vbCrLf)
            End If

            ' Typed text is concatenated unchecked with the unit. For example, txbFrStep1 "1500"
            ' sends ":FREQuency:CENTer 1500kHz", while an empty box sends the unit alone.
            Result = RunCommand(":FREQuency:CENTer " & txbFrStep1.Text & "kHz")
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Center Frequence Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Center Frequence Setting :" & Result & vbCrLf)
            End If

            Result = RunCommand(":FREQuency:SPAN " & txbSpan.Text & "MHz")
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Span Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Span Setting :" & Result & vbCrLf)
            End If

            ' Automatic RBW is switched off before the fixed bandwidth from txbRBW is sent. VBW is
            ' then left on automatic.
            Result = RunCommand(":BANDwidth:AUTO OFF")
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum RBW Auto Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum RBW Auto Setting :" & Result & vbCrLf)
            End If

            Result = RunCommand(":BANDwidth " & txbRBW.Text & " MHz")
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum RBW Auto Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum RBW Auto Setting :" & Result & vbCrLf)
            End If

            Result = RunCommand(":BANDwidth:VIDeo:AUTO ON")
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum VBW Auto Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum VBW Auto Setting :" & Result & vbCrLf)
            End If

            Result = RunCommand(":DISPlay:WINDow:TRACe:Y:PDIVision 1")
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Scale/Div Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Scale/Div Setting :" & Result & vbCrLf)
            End If

            'Spectrum In Scale/Div
            Result = RunCommand(":DISPlay:WINDow:TRACe:Y:SPACing LOGarithmic")
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Scale Type Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Scale Type Setting :" & Result & vbCrLf)
            End If

            'Spectrum Impedance
            If ckbScopeZ.Checked = True Then
                Result = RunCommand(":CORRection:IMPedance 50")  'Spectrum Impedance 50Ohm Setting
                If Result <> "PASS" Then
                    txbWindow.AppendText("Spectrum Impedance Setting Error:" & Result & vbCrLf)
                    ErrorAt = True
                Else
                    txbWindow.AppendText("Spectrum Impedance Setting :" & Result & vbCrLf)
                End If
            End If

            Result = RunCommand(":UNIT:POWer W")    'Unit Power W Setting
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Y Axis Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Y Axis Setting :" & Result & vbCrLf)
            End If

            'Spectrum Attenuation
            Result = RunCommand(":POWer:ATTenuation:AUTO ON")   'Attenuation Auto ON Setting
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Attenuation Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Attenuation Setting :" & Result & vbCrLf)
            End If

            Result = RunCommand(":POWer:ATTenuation 25dB")   'Attenuation Number Setting
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Attenuation Number Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Attenuation Number Setting :" & Result & vbCrLf)
            End If

            'Spectrum Ref Level Setting
            Result = RunCommand(":DISPlay:WINDow:TRACe:Y:RLEVel:OFFSet " & txbHFRefLev.Text & "") 'HF
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Ref Level Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Ref Level Setting :" & Result & vbCrLf)
            End If

            ' The reference level is a fixed value in watts, which matches the W power unit
            ' selected a few steps earlier.
            Result = RunCommand(":DISPlay:WINDow:TRACe:Y:RLEVel 28.18W")  'High Power
            If Result <> "PASS" Then
                txbWindow.AppendText("Spectrum Ref Level Setting Error:" & Result & vbCrLf)
                ErrorAt = True
            Else
                txbWindow.AppendText("Spectrum Ref Level Setting :" & Result & vbCrLf)
            End If

        ElseIf ConnectSelect = ConnectList.GPIB Then 'LAN Command

        Else
            ' Reached for any connection type other than -1, USB or GPIB. The instrument has
            ' already been opened at this point, and the function returns True.
            MsgBox("잘못된 연결 방식의 Spectrum 입니다. 확인하여 주십시오.", MsgBoxStyle.Critical)
            Return True
        End If

        ' ErrorAt is True when at least one USB setup command returned something other than
        ' "PASS".
        If ErrorAt Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns True on success, the opposite of SpecSet. It moves marker 1 to the trace maximum and
    ''' logs the outcome either way.
    ''' </summary>
    Private Function CalMarker_Set() As Boolean
        Dim Result As String

        Result = RunCommand(":CALCulate:MARKer1:MAXimum")
        If Result <> "PASS" Then
            txbWindow.AppendText("Spectrum Trace1 CalCulate Marker1 Maximum Check Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Spectrum Trace1 CalCulate Marker1 Maximum Check : " & Result & vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns True on success and logs nothing. It retunes only the centre frequency. FreqReg goes
    ''' through VB's default string conversion, which follows the current culture, so 1500.5 sends
    ''' ":FREQuency:CENTer 1500.5kHz" where the decimal separator is a period.
    ''' </summary>
    Private Function SpecFreq_Set(FreqReg As Single) As Boolean
        Dim Result As String

        Result = RunCommand(":FREQuency:CENTer " & FreqReg & "kHz")
        If Result <> "PASS" Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns True on success. It sets trace 1 back to write mode, which reverses the max-hold
    ''' mode set by MaxHold_Set.
    ''' </summary>
    Private Function Clear_Set() As Boolean
        Dim Result As String

        Result = RunCommand(":TRACe1:MODE WRITe")
        If Result <> "PASS" Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns True on success. It switches trace 1 to max-hold and writes nothing to the log.
    ''' </summary>
    Private Function MaxHold_Set() As Boolean
        Dim Result As String

        Result = RunCommand(":TRACe1:MODE MAXHold")
        If Result <> "PASS" Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns True on success. It clears trace 1's averaging and writes nothing to the log.
    ''' </summary>
    Private Function TektronixReset() As Boolean
        Dim Result As String

        Result = RunCommand(":TRACe1:AVERage:CLEar")
        If Result <> "PASS" Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns True on failure. It opens the scope, sends *RST and *CLS, sets the on-screen
    ''' annotation and DC coupling on channel 1, then applies the RF stage. *RST comes before the
    ''' other commands so the later settings are not overwritten by the reset. The fixed commands
    ''' all run even after one fails, while RF_Setting stops at its first failure; a failure in
    ''' either sets the result.
    ''' </summary>
    Private Function EquipSet() As Boolean
        Dim Result As String
        Dim ErrorAt As Boolean = False

        ' Convert.ToInt32 rounds the Decimal half to even, so 2.5 becomes 2. The spectrum path
        ' instead converts the control's Text with CInt.
        Result = ScopeOpen(txbScopeID.Text, Convert.ToInt32(nudScTimeout.Value))
        txbWindow.AppendText(vbCrLf & "Scope Data:" & Result & vbCrLf)
        ' As in SpecSet, only the exact reply "FAIL" aborts; any other string is treated as an
        ' open scope.
        If Result = "FAIL" Then
            MsgBox("Scope 연결에 실패했습니다.", MsgBoxStyle.Critical, Program_Name & Program_Version)
            Return True
        End If

        'Scope Reset
        Result = DoCommand("*RST")
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Factory initialization Error:" & Result & vbCrLf)
            ErrorAt = True
        Else
            txbWindow.AppendText("Scope Factory initialization:" & Result & vbCrLf)
        End If

        'Scope Data initialization
        Result = DoCommand("*CLS")
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Data initialization Error:" & Result & vbCrLf)
            ErrorAt = True
        Else
            txbWindow.AppendText("Scope Data initialization:" & Result & vbCrLf)
        End If

        Result = DoCommand(":DISPlay:ANNotation 1")
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Annotation use Error:" & Result & vbCrLf)
            ErrorAt = True
        Else
            txbWindow.AppendText("Scope Annotation use:" & Result & vbCrLf)
        End If

        Result = DoCommand(":DISPlay:ANNotation:Text 'TALTETEC Normefen Function Tester'")
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Annotation Text Error:" & Result & vbCrLf)
            ErrorAt = True
        Else
            txbWindow.AppendText("Scope Annotation Text:" & Result & vbCrLf)
        End If

        Result = DoCommand(":DISPlay:ANNotation:COLor CH3")
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Annotation Color Error:" & Result & vbCrLf)
            ErrorAt = True
        Else
            txbWindow.AppendText("Scope Annotation Color:" & Result & vbCrLf)
        End If

        Result = DoCommand(":DISPlay:ANNotation:BACKground TRAN")
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Annotation BackGround Error:" & Result & vbCrLf)
            ErrorAt = True
        Else
            txbWindow.AppendText("Scope Annotation BackGround:" & Result & vbCrLf)
        End If

        Result = DoCommand(":CHANnel1:COUPling DC")
        If Result <> "PASS" Then
            txbWindow.AppendText(vbCrLf & "Scope Coupling Set Error:" & Result & vbCrLf)
            ErrorAt = True
        Else
            txbWindow.AppendText(vbCrLf & "Scope Coupling Set:" & Result & vbCrLf)
        End If

        ' RF_Setting already uses the True-on-failure convention, so its result can be folded
        ' straight into ErrorAt.
        If RF_Setting() Then
            ErrorAt = True
        End If

        If ErrorAt Then
            Return True
        Else

            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns True on failure and stops at the first failed step, so later settings are not sent
    ''' and the scope is left partly configured. Val turns empty or non-numeric time scale text
    ''' into 0, as in the MC and EP stages.
    ''' </summary>
    Private Function RF_Setting() As Boolean
        'Trigger Edge Slope Setting
        If Not TrigSlope_Set("POS") Then
            Return True
        End If
        'Trigger Sweep Mode Setting(Normal/Auto)
        Dim Sweeper As String
        ' "AUTO" or "NORMal" is passed to TriggerSet exactly as written and becomes the argument
        ' of the sweep command.
        If rdbRFTrAuto.Checked = True Then
            Sweeper = "AUTO"
        Else
            Sweeper = "NORMal"
        End If
        If Not TriggerSet(Sweeper) Then
            Return True
        End If
        'Trigger Mode Setting
        If Not TrigMod_Set() Then
            Return True
        End If
        'Trigger Level
        If Not TrigLv_Set(CSng(nudRFTrgLv.Value)) Then
            Return True
        End If
        'Time Scale
        If Not TimeScale_Set(Val(txbRFtime.Text)) Then
            Return True
        End If
        'Site Delay
        If Not Delay_Select(Val(txbRFDelay.Text)) Then
            Return True
        End If
        'Channel Select
        If Not CH_Select(nudRFCh.Value) Then
            Return True
        End If
        'Unit Select
        Dim Unit As String
        If rdbRFUnitV.Checked = True Then
            Unit = "VOLT"
        Else
            Unit = "AMPere"
        End If
        ' nudRFCh.Value is a Decimal that is narrowed implicitly to the Short channel parameter.
        ' The same number drives the unit, scale and measurement commands; for example, 2 gives
        ' ":CHANnel2:UNITs VOLT".
        If Not Unit_Select(Unit, nudRFCh.Value) Then
            Return True
        End If
        'Scale Select
        If Not Scale_Select(CSng(nudRFScale.Value), nudRFCh.Value) Then
            Return True
        End If
        'Channel All Measurement Data Clear
        If Not MeasClear() Then
            Return True
        End If
        'Set Output Vrms(for DC)
        If Not VRMS_Set(nudRFCh.Value) Then
            Return True
        End If
        'Set Frequency
        If Not Freq_Set(nudRFCh.Value) Then
            Return True
        End If

        ' Reached only when every preceding step returned True.
        Return False
    End Function

    ''' <summary>
    ''' Returns True on failure and stops at the first failed step. Compared with RF_Setting, the
    ''' trigger level is set before the trigger mode, and the unit before the time scale and delay.
    ''' It adds Vpp, frequency, positive-width and negative-width measurements on the MC channel.
    ''' </summary>
    Private Function MC_Setting() As Boolean
        'Trigger Edge Slope Setting
        If Not TrigSlope_Set("POS") Then
            Return True
        End If
        'Trigger Sweep Mode Setting(Normal/Auto)
        Dim Sweeper As String
        If rdbMCTrAuto.Checked = True Then
            Sweeper = "AUTO"
        Else
            Sweeper = "NORMal"
        End If
        If Not TriggerSet(Sweeper) Then
            Return True
        End If
        'Trigger Level
        If Not TrigLv_Set(CSng(nudMCFVTrgLv.Value)) Then
            Return True
        End If
        'Trigger Mode Setting
        If Not TrigMod_Set() Then
            Return True
        End If
        'Channel Select
        If Not CH_Select(nudMCCh.Value) Then
            Return True
        End If
        'Unit Select
        Dim Unit As String
        If rdbMCUnitV.Checked = True Then
            Unit = "VOLT"
        Else
            Unit = "AMPere"
        End If
        If Not Unit_Select(Unit, nudMCCh.Value) Then
            Return True
        End If
        'Time Scale
        If Not TimeScale_Set(Val(txbMCFVtime.Text)) Then
            Return True
        End If
        'Site Delay
        If Not Delay_Select(Val(txbMCFVDelay.Text)) Then
            Return True
        End If
        'Scale Select
        If Not Scale_Select(CSng(nudMCScale.Value), nudMCCh.Value) Then
            Return True
        End If
        'Channel All Measurement Data Clear
        If Not MeasClear() Then
            Return True
        End If
        'Set Output Vpp
        If Not VPP_Set(nudMCCh.Value) Then
            Return True
        End If
        'Set Frequency
        If Not Freq_Set(nudMCCh.Value) Then
            Return True
        End If
        'Set Positive Time
        If Not PWidth_Set(nudMCCh.Value) Then
            Return True
        End If
        'Set Negative Time
        If Not NWidth_Set(nudMCCh.Value) Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Returns True on failure and stops at the first failed step. It follows RF_Setting's order up
    ''' to the measurement clear, then adds the same four measurements as MC_Setting, all read from
    ''' the EP controls.
    ''' </summary>
    Private Function EP_Setting() As Boolean
        'Trigger Edge Slope Setting
        If Not TrigSlope_Set("POS") Then
            Return True
        End If
        'Trigger Sweep Mode Setting(Normal/Auto)
        Dim Sweeper As String
        If rdbEPTrAuto.Checked = True Then
            Sweeper = "AUTO"
        Else
            Sweeper = "NORMal"
        End If
        If Not TriggerSet(Sweeper) Then
            Return True
        End If
        'Trigger Mode Setting
        If Not TrigMod_Set() Then
            Return True
        End If
        'Trigger Level
        If Not TrigLv_Set(CSng(nudEPFVTrgLv.Value)) Then
            Return True
        End If
        'Time Scale
        If Not TimeScale_Set(Val(txbEPFVtime.Text)) Then
            Return True
        End If
        'Site Delay
        If Not Delay_Select(Val(txbEPFVDelay.Text)) Then
            Return True
        End If
        'Channel Select
        If Not CH_Select(nudEPCh.Value) Then
            Return True
        End If
        'Unit Select
        Dim Unit As String
        If rdbEPUnitV.Checked = True Then
            Unit = "VOLT"
        Else
            Unit = "AMPere"
        End If
        If Not Unit_Select(Unit, nudEPCh.Value) Then
            Return True
        End If
        'Scale Select
        If Not Scale_Select(CSng(nudEPScale.Value), nudEPCh.Value) Then
            Return True
        End If
        'Channel All Measurement Data Clear
        If Not MeasClear() Then
            Return True
        End If
        'Set Output Vpp
        If Not VPP_Set(nudEPCh.Value) Then
            Return True
        End If 'Set Frequency
        If Not Freq_Set(nudEPCh.Value) Then
            Return True
        End If
        'Set Positive Time
        If Not PWidth_Set(nudEPCh.Value) Then
            Return True
        End If
        'Set Negative Time
        If Not NWidth_Set(nudEPCh.Value) Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Returns True on success, as do all the single-command scope helpers below. The Single is
    ''' converted with the current culture, so 1.5 sends ":TRIGger:LEVel 1.5" where the decimal
    ''' separator is a period.
    ''' </summary>
    Private Function TrigLv_Set(Tg_Lv As Single) As Boolean
        Dim Result As String

        Result = DoCommand(":TRIGger:LEVel " & Tg_Lv)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Trigger Level Setting Error :" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Trigger Level Setting :" & Result & vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Callers pass Val of a text box, which is narrowed to Single. For example, "0.001" sends
    ''' ":TIMebase:SCALe 0.001".
    ''' </summary>
    Private Function TimeScale_Set(TS_Value As Single) As Boolean
        Dim Result As String

        Result = DoCommand(":TIMebase:SCALe " & TS_Value)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Time Scale Setting Error :" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Time Scale Setting :" & Result & vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Trigger_Sweep is sent unchanged. The stage functions shown here pass either "AUTO" or
    ''' "NORMal".
    ''' </summary>
    Private Function TriggerSet(Trigger_Sweep As String) As Boolean
        Dim Result As String

        Result = DoCommand(":TRIGger:SWEep " & Trigger_Sweep)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Trigger Mode Error:" + Trigger_Sweep & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Trigger Mode Setting: " + Trigger_Sweep + "/ Success" + vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Makes chNum the default source for the measurement commands that follow. For example, 3
    ''' sends ":MEASure:SOURce CHANnel3".
    ''' </summary>
    Private Function CH_Select(chNum As Short) As Boolean  'Select Channel
        Dim Result As String

        Result = DoCommand(":MEASure:SOURce CHANnel" & chNum)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Channel Select Error :" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Channel Select Setting : " & Result & vbCrLf)
            Return True
        End If

    End Function

    ''' <summary>
    ''' Scope_Unit is sent unchanged, either "VOLT" or "AMPere" from the stage functions. For
    ''' example, channel 1 gives ":CHANnel1:UNITs AMPere".
    ''' </summary>
    Private Function Unit_Select(Scope_Unit As String, chNum As Short) As Boolean 'Select Unit
        Dim Result As String

        Result = DoCommand(":CHANnel" & chNum & ":UNITs " + Scope_Unit)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Channel Units Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Channel Units Setting: " & Scope_Unit + "/ Success" + vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Sets the vertical scale of chNum. For example, 0.5 on channel 1 sends ":CHANnel1:SCALe 0.5".
    ''' </summary>
    Private Function Scale_Select(ScaleValue As Single, chNum As Short) As Boolean  'Scale 
        Dim Result As String

        Result = DoCommand(":CHANnel" & chNum & ":SCALe " & ScaleValue)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Channel Scale Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Channel Scale Setting: " & ScaleValue & "/" & Result + vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' DelayCount is a String, so the Double from Val is converted implicitly before the call. For
    ''' example, 0.0005 becomes "0.0005", but 0.00005 becomes "5E-05", and that exponent form is
    ''' what the scope receives.
    ''' </summary>
    Private Function Delay_Select(DelayCount As String) As Boolean 'Site Delay
        Dim Result As String

        Result = DoCommand(":TIMebase:DELay " + DelayCount)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Time Delay Set Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Time Delay Set Setting: " + DelayCount + "-" & Result & "_Success" + vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Always selects edge triggering; the slope chosen by TrigSlope_Set belongs to this mode.
    ''' </summary>
    Private Function TrigMod_Set() As Boolean  'Trigger Mode Setting
        Dim Result As String

        Result = DoCommand(":TRIGger:MODE EDGE")
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Trigger Mode Set Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Trigger Mode Set : Success" & vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' slope_Type is sent unchanged. Each stage passes "POS", so every stage triggers on a rising
    ''' edge.
    ''' </summary>
    Private Function TrigSlope_Set(slope_Type As String) As Boolean  'Trigger Edge Slope
        Dim Result As String

        Result = DoCommand(":TRIGger:EDGE:SLOPe " + slope_Type)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Trigger Edge Slope Set Error : " & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope Trigger Edge Slope Set: EDGE_Success" & vbCrLf)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Adds a peak-to-peak measurement on chNum, named explicitly rather than relying on the
    ''' measurement source set by CH_Select.
    ''' </summary>
    Private Function VPP_Set(chNum As Short) As Boolean  'Set Output Vpp
        Dim Result As String

        Result = DoCommand(":MEASure:VPP CHANnel" & chNum)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Measure VPP Set Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope  Measure VPP Set: Success" + vbCrLf)
            Return True
        End If

    End Function

    ''' <summary>
    ''' Adds an RMS measurement over the displayed data with DC included. RF_Setting uses it in
    ''' place of VPP_Set.
    ''' </summary>
    Private Function VRMS_Set(chNum As Short) As Boolean  'Set Output Vrms(for DC)
        Dim Result As String

        Result = DoCommand(":MEASure:VRMS DISPlay,DC,CHANnel" & chNum)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Measure VRMS DC Set Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope  Measure VRMS DC Set: Success" + vbCrLf)
            Return True
        End If

    End Function

    ''' <summary>
    ''' Adds a frequency measurement on chNum. It is called by all three stage functions after their
    ''' amplitude measurement.
    ''' </summary>
    Private Function Freq_Set(chNum As Short) As Boolean  'Set Frequency
        Dim Result As String

        Result = DoCommand(":MEASure:FREQuency CHANnel" & chNum)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Measure PWidth Set Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope  Measure PWidth Set: Success" + vbCrLf)
            Return True
        End If

    End Function

    ''' <summary>
    ''' Each stage runs this before adding its measurements, so the new ones replace earlier
    ''' measurements instead of piling onto them.
    ''' </summary>
    Private Function MeasClear() As Boolean  'Channel All Measurement Data Clear
        Dim Result As String

        Result = DoCommand(":MEASure:CLEar")
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Measure Clear Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope  Measure Clear Set: Success" + vbCrLf)
            Return True
        End If

    End Function

    ''' <summary>
    ''' Positive pulse width on chNum; MC_Setting and EP_Setting follow it with NWidth_Set for the
    ''' negative width.
    ''' </summary>
    Private Function PWidth_Set(chNum As Short) As Boolean  'Set Positive Time
        Dim Result As String

        Result = DoCommand(":MEASure:PWIDth CHANnel" & chNum)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Measure PWidth Set Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope  Measure PWidth Set: Success" + vbCrLf)
            Return True
        End If

    End Function

    Private Function NWidth_Set(chNum As Short) As Boolean  'Set Negative Time
        Dim Result As String

        Result = DoCommand(":MEASure:NWIDth CHANnel" & chNum)
        If Result <> "PASS" Then
            txbWindow.AppendText("Scope Measure NWidth Set Error:" & Result & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("Scope  Measure NWidth Set: Success" + vbCrLf)
            Return True
        End If

    End Function

#Region "Serial Comm Send and Receive Data"
    ''' <summary>
    ''' Returns False on success and True on failure, the reverse of the scope helpers. Both buffers
    ''' are emptied before writing so that a reply read afterwards belongs to this message. Any
    ''' exception is caught and reported only as True, with no message box, unlike the closed-port
    ''' case.
    ''' </summary>
    Private Function SendData(SendMessage As String) As Boolean
        Try
            If JigSerial.IsOpen = True Then
                JigSerial.DiscardInBuffer()
                JigSerial.DiscardOutBuffer()
                ' A second discard removes bytes that arrived between the first discard and this
                ' check.
                If JigSerial.BytesToRead = 0 Then
                Else
                    JigSerial.DiscardInBuffer()
                End If
                ' -1 equals SerialPort.InfiniteTimeout, so WriteLine blocks until the whole line
                ' is written instead of throwing a TimeoutException.
                JigSerial.WriteTimeout = -1
                ' WriteLine appends the port's NewLine value to SendMessage.
                JigSerial.WriteLine(SendMessage)
                Return False
            Else
                MsgBox("통신 포트가 열리지 않았습니다.", MsgBoxStyle.Critical)
                Return True
            End If
        Catch ex As Exception
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Returns the parsed reply. It returns "close" if the port is not open, "timeout" if no
    ''' full line arrives within RdTimeout and "error" when the read fails otherwise.
    ''' </summary>
    Private Function PollingReceiveData(RdTimeout As Long) As String
        Try
            If JigSerial.IsOpen = True Then
                rxMessage = ""
                ' CInt throws OverflowException when RdTimeout is outside the Int32 range. That
                ' exception reaches the general Catch and returns "error".
                JigSerial.ReadTimeout = CInt(RdTimeout)
                ' ReadLine blocks until the port's NewLine value arrives or ReadTimeout elapses,
                ' and the terminator is not included in rxMessage.
                rxMessage = JigSerial.ReadLine()
                Return ParsingData()
            Else
                MsgBox("통신 포트가 열리지 않았습니다.", MsgBoxStyle.Critical)
                Return "close"
            End If
        Catch ex As TimeoutException
            rxMessage = ""
            Return "timeout"
        Catch ex As Exception
            rxMessage = ""
            ' Inside a Catch block, Err.Description holds the caught exception's message, which is
            ' shown to the user before "error" is returned.
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Return "error"
        End Try
    End Function
#End Region
End Class
