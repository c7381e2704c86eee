Imports System.IO
Imports System.IO.Ports
Imports System.Security
Imports M2Mqtt
Imports M2Mqtt.Messages
Imports System.IO.File
Imports System.Text
Imports System.Drawing.Imaging
Imports MySql.Data.MySqlClient
Imports Npgsql
Imports System.Runtime.InteropServices
Imports System.Net.Mail

Partial Public Class Main_Form
    Inherits Form

    Private Sub LED_LoadTxb(cnt As Short, LoadData As String)
        Select Case cnt
            Case 0                              '웹캠리스트 불러오기
                WebCamList(True)
                ' Each item is selected while being compared. If no name matches LoadData, the
                ' selection ends at -1 and WebCamNum keeps its previous value.
                For i = 0 To cbbWebCam.Items.Count - 1
                    cbbWebCam.SelectedIndex = i
                    If LoadData = cbbWebCam.SelectedItem Then
                        WebCamNum = cbbWebCam.SelectedIndex
                        Exit For
                    Else
                        cbbWebCam.SelectedIndex = -1
                    End If
                Next
            Case 1
                txbCamDelay.Text = LoadData     'Led전원인가후 딜레이
            Case 2
                txbRedCdn_X1.Text = LoadData    'Red 빛량 측정영역 X좌표1
            Case 3
                txbRedCdn_Y1.Text = LoadData    'Red 빛량 측정영역 Y좌표1
            Case 4
                txbYelCdn_X1.Text = LoadData    'Yel 빛량 측정영역 X좌표1
            Case 5
                txbYelCdn_Y1.Text = LoadData    'Yel 빛량 측정영역 Y좌표1
            Case 6
                txbRedCdn_X2.Text = LoadData    'Red 빛량 측정영역 X좌표2
            Case 7
                txbRedCdn_Y2.Text = LoadData    'Red 빛량 측정영역 Y좌표2
            Case 8
                txbYelCdn_X2.Text = LoadData    'Yel 빛량 측정영역 X좌표2
            Case 9
                txbYelCdn_Y2.Text = LoadData    'Yel 빛량 측정영역 Y좌표2
            Case 10
                txbAround.Text = LoadData       'Led전원 인가 성능동안 멈추지않는 경과 시간
            Case 11
                txbInc.Text = LoadData          'Led전원 인가 성능 시간 조정 값
            Case 12
                ' Only an exact match with ImgSave or ImgCvt changes the radio buttons. Any other
                ' text leaves both as they were and shows the error.
                If LoadData = ImgSave Then      '이미지 처리 
                    rdbimgSave.Checked = True
                    rdbMatCovert.Checked = False
                ElseIf LoadData = ImgCvt Then
                    rdbimgSave.Checked = False
                    rdbMatCovert.Checked = True
                Else
                    MsgBox("이미지 처리 방식에 관련하여 잘못된 데이터가 저장되었습니다.", MsgBoxStyle.Critical)
                End If
            Case 13
                ' Assigning a string to Value converts it to Decimal here. Non-numeric text, or a
                ' number outside the control's Minimum and Maximum, raises an exception, and
                ' nothing in this method catches it.
                nudLEDStart.Value = LoadData    'Led 전원 인가 후 검사 대기시간
            Case 14
                nudLedRe.Value = LoadData       'Led 전원 인가 후 검사 재실행 동안 적합 수치 유지 시간
            Case Else
                MsgBox("LED_잘못된 데이터가 존재합니다.", MsgBoxStyle.Exclamation)
        End Select
    End Sub
    Private Sub RF_LoadTxb(cnt As Short, LoadData As String)
        Select Case cnt
            Case 0                              'Rf 송출 파형 타입
                ' Any value other than "auto" (ignoring case), including an empty one, selects
                ' Normal without a warning.
                If LoadData.ToLower = "auto" Then
                    rdbRFTrAuto.Checked = True
                Else
                    rdbRFtrNormal.Checked = True
                End If
            Case 1
                txbRFtime.Text = LoadData       'Rf V,I 표시 시간
            Case 2
                If LoadData.ToLower = "volt" Then        'Rf V,I 측정단위
                    rdbRFUnitV.Checked = True
                Else
                    rdbRFUnitA.Checked = True
                End If
            Case 3
                ' Written through Text, not Value, so this line does no string-to-number
                ' conversion. Cases 6 and 7 go through Value and do convert.
                nudRFScale.Text = LoadData      'Rf 적용 스케일
            Case 4
                txbRFDelay.Text = LoadData      'Rf 인가 전원 딜레이
            Case 5
                nudRFRun.Text = LoadData        'Rf 전원인가 여유시간
            Case 6
                nudRFCh.Value = LoadData        'Rf Ch
            Case 7
                nudRFTrgLv.Value = LoadData     'Rf Trigger Leble
            Case 8
                txbRFWdtime.Text = LoadData     'RF V,I 표시 시간(전원OFF순간파형)
            Case 9
                txbRFWdDelay.Text = LoadData    'Rf 전원인가 후 순간파형 측정 딜레이
            Case 10
                nudRFWdTrgLv.Value = LoadData   'Rf Trigger Leble(순간파형측정)
            Case 11
                nudRFWdRun.Value = LoadData     'Rf 전원인가 순간파형 측정시간

            Case Else
                MsgBox("RF_잘못된 데이터가 존재합니다.", MsgBoxStyle.Exclamation)
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same positions 0-11 as RF_LoadTxb, so RF and MC settings files share one layout.
    ''' </summary>
    Private Sub MC_LoadTxb(cnt As Short, LoadData As String)
        Select Case cnt
            Case 0                              'Motor Clsing 파형 타입
                If LoadData.ToLower = "auto" Then
                    rdbMCTrAuto.Checked = True
                Else
                    rdbMCtrNormal.Checked = True
                End If
            Case 1
                txbMCFVtime.Text = LoadData       'Motor Clsing V,I 측정시간
            Case 2
                If LoadData.ToLower = "volt" Then       'Motor Clsing V,I 파형 단위
                    rdbMCUnitV.Checked = True
                Else
                    rdbMCUnitA.Checked = True
                End If
            Case 3
                nudMCScale.Text = LoadData       'Motor Clsing V,I 파형 적용 스케일
            Case 4
                txbMCFVDelay.Text = LoadData     'Motor Clsing V,I 파형 측정시 전원 인가 지연
            Case 5
                nudMCFVRun.Text = LoadData       'Motor Clsing 전원 인가 여유시간
            Case 6
                nudMCCh.Value = LoadData        'Motor Clsing Channel
            Case 7
                nudMCFVTrgLv.Value = LoadData        'Motor Clsing Trigger Leble
            Case 8
                txbMCWdtime.Text = LoadData        'Motor Clsing V,I 표시 시간(전원OFF순간파형)
            Case 9
                txbMCWdDelay.Text = LoadData        'Motor Clsing 전원인가 후 순간파형 측정 딜레이
            Case 10
                nudMCWdTrgLv.Value = LoadData        'Motor Clsing Trigger Leble(순간파형측정)
            Case 11
                nudMCWdRun.Value = LoadData        'Motor Clsing 전원인가 순간파형 측정시간

            Case Else
                MsgBox("MC_잘못된 데이터가 존재합니다.", MsgBoxStyle.Exclamation)
        End Select
    End Sub
    ''' <summary>
    ''' Same layout as RF and MC, except that positions 6-8 hold the three frequencies. This moves
    ''' the channel and trigger level to 9 and 10, and there are no instant-waveform settings.
    ''' </summary>
    Private Sub EP_LoadTxb(cnt As Short, LoadData As String)
        Select Case cnt
            Case 0                              'EP 송출 파형 타입
                If LoadData.ToLower = "auto" Then
                    rdbEPTrAuto.Checked = True
                Else
                    rdbEPtrNormal.Checked = True
                End If
            Case 1
                txbEPFVtime.Text = LoadData       'EP V,I 측정시간
            Case 2
                If LoadData.ToLower = "volt" Then        'EP Coil V,I 파형 단위
                    rdbEPUnitV.Checked = True
                Else
                    rdbEPUnitA.Checked = True
                End If
            Case 3
                nudEPScale.Text = LoadData       'EP Coil V,I 파형 측정시 적용 스케일
            Case 4
                txbEPFVDelay.Text = LoadData      'EP Coil V,I 파형 측정시 전원 인가 지연
            Case 5
                nudEPFVRun.Text = LoadData        'EP Coil 전원인가 여유시간
            Case 6
                txbEPFreq1.Text = LoadData       'EP Coil 동작 판단 주파수-외부 조명
            Case 7
                txbEPFreq2.Text = LoadData       'EP Coil 동작 판단 주파수-에스컬레이트
            Case 8
                txbEPFreq3.Text = LoadData      'EP Coil 동작 판단 주파수-디바이스 간
            Case 9
                nudEPCh.Value = LoadData        'EP Channel
            Case 10
                nudEPFVTrgLv.Value = LoadData        'EP Trigger Leble            
            Case Else
                MsgBox("EP_잘못된 데이터가 존재합니다.", MsgBoxStyle.Exclamation)
        End Select
    End Sub
    ''' <summary>
    ''' Loads one saved limit by its position cnt, from 0 to 80. Positions 0-41 fill the base
    ''' limits, 42-68 the "_AL" set and 69-80 the "DS" set. In the "_AL" set the temperatures
    ''' (43-46) come before the battery (47-48), unlike the base set where battery is 1-2. The saved
    ''' file must follow exactly this order.
    ''' </summary>
    Private Sub Standard_LoadTxb(cnt As Short, LoadData As String)
        Select Case cnt
            Case 0                              '전압/전류 값 (최소,최대)
                txbFirmVer.Text = LoadData          'Firmware
            Case 1
                txbBatMin.Text = LoadData           'Battery Volt 정상
            Case 2
                txbBatMax.Text = LoadData
            Case 3
                txbTpDevMin.Text = LoadData         'Device Temp(℃)
            Case 4
                txbTpDevMax.Text = LoadData
            Case 5
                txbTpCartMin.Text = LoadData        'Cartridge Temp(℃)
            Case 6
                txbTpCartMax.Text = LoadData
            Case 7
                txbHFOutMin.Text = LoadData         'HF Output
            Case 8
                txbHFOutMax.Text = LoadData
            Case 9
                txbHFMin.Text = LoadData            'HF Volt
            Case 10
                txbRFVRmin1.Text = LoadData         'RF Coil Volt(과전류)1(V)
            Case 11
                txbRFVRmax1.Text = LoadData
            Case 12
                txbRFVRmin2.Text = LoadData         'RF Coil Volt(과전류)2(V) 
            Case 13
                txbRFVRmax2.Text = LoadData
            Case 14
                txbRFVRmin3.Text = LoadData         'RF Coil Volt(과전류)3(V)
            Case 15
                txbRFVRmax3.Text = LoadData
            Case 16
                txbMCVPmin.Text = LoadData          'Motor Clsing Voltage Peak(V)
            Case 17
                txbMCVPmax.Text = LoadData
            Case 18
                txbMCDYmin.Text = LoadData          'Motor Clsing DropYOut(I)
            Case 19
                txbMCDYmax.Text = LoadData
            Case 20
                txbMCFrmin.Text = LoadData          'Motor Clsing Frequency (Hz)
            Case 21
                txbMCFrmax.Text = LoadData
            Case 22
                txbEPVPmin.Text = LoadData          'EP Coil Volt Peak(V)
            Case 23
                txbEPVPmax.Text = LoadData
            Case 24
                txbEPDYmin1.Text = LoadData         'EP Coil DropYOut (I)
            Case 25
                txbEPDYmax1.Text = LoadData
            Case 26
                txbEPDYmin2.Text = LoadData         'EP Coil DropYOut (I)
            Case 27
                txbEPDYmax2.Text = LoadData
            Case 28
                txbEPDYmin3.Text = LoadData         'EP Coil DropYOut (I)
            Case 29
                txbEPDYmax3.Text = LoadData
            Case 30
                txbRHueMin.Text = LoadData          '색좌표 Hue 범위 값
            Case 31
                txbRHueMax.Text = LoadData
            Case 32
                txbRSatMin.Text = LoadData          '색좌표 Sat 범위 값
            Case 33
                txbRSatMax.Text = LoadData
            Case 34
                txbRBgtMin.Text = LoadData          '색좌표 Bgt 범위 값
            Case 35
                txbRBgtMax.Text = LoadData
            Case 36
                txbYHueMin1.Text = LoadData         '색좌표 Hue 범위 값(황색)
            Case 37
                txbYHueMax1.Text = LoadData
            Case 38
                txbYSatMin1.Text = LoadData         '색좌표 Sat 범위 값(황색)
            Case 39
                txbYSatMax1.Text = LoadData
            Case 40
                txbYBgtMin1.Text = LoadData         '색좌표 Bgt 범위 값(황색)
            Case 41
                txbYBgtMax1.Text = LoadData

            Case 42
                txbFirmVer_AL.Text = LoadData          'Firmware
            Case 43
                txbTpDevMin_AL.Text = LoadData         'Device Temp(℃)
            Case 44
                txbTpDevMax_AL.Text = LoadData
            Case 45
                txbTpCartMin_AL.Text = LoadData        'Cartridge Temp(℃)
            Case 46
                txbTpCartMax_AL.Text = LoadData
            Case 47
                txbBatMin_AL.Text = LoadData
            Case 48
                txbBatMax_AL.Text = LoadData
            Case 49
                txbRFVRmin1_AL.Text = LoadData         'RF Coil Volt(과전류)1(V)
            Case 50
                txbRFVRmax1_AL.Text = LoadData
            Case 51
                txbRFVRmin2_AL.Text = LoadData         'RF Coil Volt(과전류)2(V) 
            Case 52
                txbRFVRmax2_AL.Text = LoadData
            Case 53
                txbRFVRmin3_AL.Text = LoadData         'RF Coil Volt(과전류)3(V)
            Case 54
                txbRFVRmax3_AL.Text = LoadData
            Case 55
                txbEPVPmin_AL.Text = LoadData          'EP Coil Volt Peak(V)
            Case 56
                txbEPVPmax_AL.Text = LoadData
            Case 57
                txbEPDYmin1_AL.Text = LoadData         'EP Coil DropYOut (I)
            Case 58
                txbEPDYmax1_AL.Text = LoadData
            Case 59
                txbEPDYmin2_AL.Text = LoadData         'EP Coil DropYOut (I)
            Case 60
                txbEPDYmax2_AL.Text = LoadData
            Case 61
                txbEPDYmin3_AL.Text = LoadData         'EP Coil DropYOut (I)
            Case 62
                txbEPDYmax3_AL.Text = LoadData

            Case 63
                txbBDVRmin1_AL.Text = LoadData         'BD Coil Volt(과전류)1(V)
            Case 64
                txbBDVRmax1_AL.Text = LoadData
            Case 65
                txbBDVRmin2_AL.Text = LoadData         'BD Coil Volt(과전류)2(V) 
            Case 66
                txbBDVRmax2_AL.Text = LoadData
            Case 67
                txbBDVRmin3_AL.Text = LoadData         'BD Coil Volt(과전류)3(V)
            Case 68
                txbBDVRmax3_AL.Text = LoadData

            Case 69
                txbDSfw_st.Text = LoadData        '장비간 차이          'Firmware
            Case 70
                txbDSbat_stMin.Text = LoadData    'Battery Volt 정상
            Case 71
                txbDSbat_stMax.Text = LoadData
            Case 72
                txbDSTmpDe_stMin.Text = LoadData         'Device Temp(℃)
            Case 73
                txbDSTmpDe_stMax.Text = LoadData
            Case 74
                txbDSTmpCa_stMin.Text = LoadData        'Cartridge Temp(℃)
            Case 75
                txbDSTmpCa_stMax.Text = LoadData
            Case 76
                txbDShfOut_stMin.Text = LoadData
            Case 77
                txbDShfOut_stMax.Text = LoadData
            Case 78
                txbDShfDif_st.Text = LoadData         'Hf Volt
            Case 79
                txbDSSub_Min.Text = LoadData
            Case 80
                txbDSSub_Max.Text = LoadData

            Case Else
                MsgBox("기준 설정_잘못된 데이터가 존재합니다.", MsgBoxStyle.Exclamation)
        End Select
    End Sub
    ''' <summary>
    ''' cnt 0 picks the scope combo and cnt 1 the spectrometer combo; any other value is outside the
    ''' array. An empty LoadData leaves the current selection as it is. The combos must already be
    ''' filled by EquipCBBLoad.
    ''' </summary>
    Private Sub Equip_LoadTxb(cnt As Short, LoadData As String)
        Dim cbbData(0 To 1) As ComboBox
        cbbData(0) = cbbScopeID
        cbbData(1) = cbbSpecID
        If LoadData <> "" Then
            ' Selects each item in turn to compare it, so the selection changes once per item. If
            ' nothing matches, the last pass leaves SelectedIndex at -1.
            For i = 0 To cbbData(cnt).Items.Count - 1
                cbbData(cnt).SelectedIndex = i
                If LoadData = cbbData(cnt).SelectedItem Then
                    Exit For
                Else
                    cbbData(cnt).SelectedIndex = -1
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' A name or ID made only of spaces is rejected, but the stored text keeps any spaces it has.
    ''' </summary>
    Private Sub btnScRg_Click(sender As Object, e As EventArgs) Handles btnScRg.Click
        If txbRgScName.Text.Replace(" ", "") = "" Then      '장비 명이 공백일 경우
            MsgBox("장비명을 입력하지 않았습니다.", MsgBoxStyle.Exclamation)
        ElseIf txbRgScID.Text.Replace(" ", "") = "" Then    '장비 ID가 공백일 경우
            MsgBox("장비 ID를 입력하지 않았습니다.", MsgBoxStyle.Exclamation)
        ElseIf cbbRgScType.SelectedIndex = -1 Then          '장비 종류가 선택되지 않을 경우
            MsgBox("장비 종류를 입력하지 않았습니다.", MsgBoxStyle.Exclamation)
        Else
            ' The column order Name, ID, Type must match Cells(0), Cells(1) and Cells(2) read in
            ' EquipCBBLoad.
            dgvID.Rows.Add(txbRgScName.Text, txbRgScID.Text, cbbRgScType.SelectedItem)
            MsgBox("장비 등록 완료", MsgBoxStyle.Information)
            ' Clearing and refilling the combos resets their selection to -1, so the user must
            ' pick the scope and spectrometer again.
            EquipCBBLoad()
            txbRgScName.Text = ""
            txbRgScID.Text = ""
            cbbRgScType.SelectedIndex = -1
            cbbRgScType.Text = "선택!"
        End If
    End Sub

    Private Sub cbbScopeID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbbScopeID.SelectedIndexChanged
        If cbbScopeID.SelectedIndex <> -1 Then          '선택한 값의 인덱스가 -1이 아닐경우(값이 선택된경우)
            ' This only works because EquipCBBLoad fills ScopeList and cbbScopeID together. Any
            ' other way of adding items to cbbScopeID breaks the index match. When the index is -1
            ' (for example after Items.Clear), txbScopeID keeps its last value.
            txbScopeID.Text = ScopeList(cbbScopeID.SelectedIndex)    'Mqtt 패킷에 사용될 스코프 ID값(Read Only) 변환
        End If
    End Sub

    Private Sub cbbSpecID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbbSpecID.SelectedIndexChanged
        If cbbSpecID.SelectedIndex <> -1 Then           '선택한 값의 인덱스가 -1이 아닐경우(값이 선택된경우)
            txbSpecID.Text = SpecList(cbbSpecID.SelectedIndex)      'Mqtt 패킷에 사용될 분광기 ID값(Read Only) 변환
        End If
    End Sub

    ''' <summary>
    ''' Starts at Count - 2 because the grid's last row is the empty row for new entries, and goes
    ''' up the grid so a removal does not move the rows still to be checked. Each selected row is
    ''' confirmed separately; the combos are then rebuilt from what is left.
    ''' </summary>
    Private Sub btnScDel_Click(sender As Object, e As EventArgs) Handles btnScDel.Click
        For i = dgvID.Rows.Count - 2 To 0 Step -1
            If dgvID.Rows(i).Selected = True Then
                If MsgBox("해당 장비 데이터를 삭제하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation) = vbYes Then
                    dgvID.Rows.Remove(dgvID.Rows(i))
                    MsgBox("데이터 삭제를 완료하였습니다.", MsgBoxStyle.Information)
                End If

            End If
        Next
        EquipCBBLoad()
    End Sub
    ''' <summary>
    ''' Rebuilds both combo lists from the grid. Rows whose type is "scope" in any letter case go to
    ''' the scope list, and every other type goes to the spectrometer list. Every row before the
    ''' last must have a type cell, since its value is read with ToString.
    ''' </summary>
    Private Sub EquipCBBLoad()
        cbbScopeID.Items.Clear()
        cbbSpecID.Items.Clear()
        If dgvID.Rows.Count > 1 Then
            For i = 0 To dgvID.Rows.Count - 2            '마지막에 포커스가 가있는 위치로 인하여 테이블의 행 카운트 하나 더 추가
                If dgvID.Rows(i).Cells(2).Value.ToString.ToLower = "scope" Then
                    cbbScopeID.Items.Add(dgvID.Rows(i).Cells(0).Value)    'Scope Combobox 리스트에 데이터 입력
                    ' ScopeList grows one slot per added item, so index k in ScopeList always
                    ' matches item k in cbbScopeID. If there are no scope rows, ScopeList keeps
                    ' its earlier contents while the combo stays empty.
                    ReDim Preserve ScopeList(cbbScopeID.Items.Count - 1)  'Scope 장비 ID 저장 배열변수 저장될 데이터 개수만큼 크기 변경
                    ScopeList(cbbScopeID.Items.Count - 1) = dgvID.Rows(i).Cells(1).Value
                Else
                    cbbSpecID.Items.Add(dgvID.Rows(i).Cells(0).Value)
                    ReDim Preserve SpecList(cbbSpecID.Items.Count - 1)
                    SpecList(cbbSpecID.Items.Count - 1) = dgvID.Rows(i).Cells(1).Value
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Splits "name/ID/type" into grid cells in column order. For example, "Osc A/12/scope" adds a
    ''' row with Name "Osc A", ID "12" and Type "scope". Two slashes in a row produce an empty cell.
    ''' An empty string adds one row with only an empty first cell.
    ''' </summary>
    Private Sub EquipList_LoadTxb(LoadData As String)     'Equip 데이터를 불러온 이후 설정된 코드 변환 및 설정코드 Ctrl값 변환
        Dim spc() As String = {""}          '구분자("/")로 분리한 데이터를 담는 변수
        Dim i As Integer = 0
        ' The loop bound is taken once from the original string, so shortening LoadData inside the
        ' loop does not change the number of parts.
        For i = 0 To UBound(Split(LoadData, "/"))          '구분자("/")를 기준으로 데이터 분리
            ReDim Preserve spc(0 To i)
            If InStr(LoadData, "/") > 0 Then               '문자열에 구분자("/")가 있다면 구분자를 지우고 앞부분 추출
                spc(i) = Mid(LoadData, 1, InStr(LoadData, "/") - 1)
                LoadData = Mid(LoadData, InStr(LoadData, "/") + 1, LoadData.Length)
            Else
                spc(i) = Mid(LoadData, 1, LoadData.Length)    '문자열에 구분자("/")가 사라진다면 문자열 추출
            End If
        Next
        dgvID.Rows.Add(spc)             'dgv 데이터 추가
        EquipCBBLoad()                  '콤보박스에 데이터 추가
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires when this button is unchecked. The handler does not test Checked,
    ''' so it redoes the layout on either change.
    ''' </summary>
    Private Sub rdbSort_CheckedChanged(sender As Object, e As EventArgs) Handles rdbSort.CheckedChanged
        gbChkPoint.Visible = True       '검사 포인트
        gbChkPoint.Enabled = True
        gbScopeOption.Visible = False   'Scope 설정
        gbScopeOption.Enabled = False
        gbETC.Visible = False           '기타 설정
        gbETC.Enabled = False
        gbStandard.Visible = True
        ' Each time this view is shown, the Max option is selected again.
        rdbStdMax.Checked = True
    End Sub

    Private Sub rdbRF_CheckedChanged(sender As Object, e As EventArgs) Handles rdbRF.CheckedChanged
        gbChkPoint.Visible = False       '검사 포인트
        gbChkPoint.Enabled = False
        gbScopeOption.Visible = True   'Scope 설정
        gbScopeOption.Enabled = True
        gbETC.Visible = True           '기타 설정
        gbETC.Enabled = True
        gbMCoption.Visible = False     'Motor Clsing
        gbMCoption.Enabled = False
        gbRFOption.Visible = True     'Radio Frequency 설정
        gbRFOption.Enabled = True
        gbStandard.Visible = False
    End Sub

    Private Sub rdbMC_CheckedChanged(sender As Object, e As EventArgs) Handles rdbMC.CheckedChanged
        gbChkPoint.Visible = False       '검사 포인트
        gbChkPoint.Enabled = False
        gbScopeOption.Visible = True   'Scope 설정
        gbScopeOption.Enabled = True
        gbETC.Visible = True           '기타 설정
        gbETC.Enabled = True

        gbMCoption.Visible = True     'Motor Clsing
        gbMCoption.Enabled = True
        gbRFOption.Visible = False
        gbRFOption.Enabled = False
        gbStandard.Visible = False
    End Sub

    Private Sub rdbLed_CheckedChanged(sender As Object, e As EventArgs) Handles rdbLed.CheckedChanged
        gbLedOp.Visible = True
        gbLedOp.Enabled = True
        gbSpecOption.Visible = False
        gbSpecOption.Enabled = False
    End Sub

    Private Sub rdbTestMode_CheckedChanged(sender As Object, e As EventArgs) Handles rdbTestMode.CheckedChanged
        gbLedOp.Visible = False
        gbLedOp.Enabled = False
        gbSpecOption.Visible = True
        gbSpecOption.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads today's count from TestCount\yyyy_MM.csv, in one file per month. Returns False only
    ''' when reading fails.
    ''' </summary>
    Private Function loadLocalFile() As Boolean
        Try
            Dim path, Filename, Str As String

            Dim Year As String = DateAndTime.Year(Now)                  '현재 년,월,일 호출
            Dim Month As String = Format(Now, "MM")
            Dim Day As String = Format(Now, "dd")
            Dim TodayStr = Year & "-" & Month & "-" & Day

            path = System.AppDomain.CurrentDomain.BaseDirectory & "\TestCount"       '실행 디렉토리/TestCount 폴더 경로 지정
            If Dir(path, vbDirectory) = "" Then                                       '폴더가 없다면
                MkDir(path)                                                           '폴더 생성
            End If
            Filename = path & "\" & Year & "_" & Month & ".csv"

            If File.Exists(Filename) Then
                Str = File.ReadAllText(Filename)
                ' Split returns more than one part only when TodayStr occurs at least once. Only
                ' the first occurrence is read. Without a line for today, todayCount keeps
                ' whatever value it already had.
                If UBound(Split(Str, TodayStr)) > 0 Then        '配열 Split函數로 指定文字로 分離 해서
                    Dim lineStr As String = Mid(Str, InStr(Str, TodayStr))
                    If InStr(lineStr, vbCrLf) > 0 Then lineStr = Mid(lineStr, 1, InStr(lineStr, vbCrLf) - 1)
                    ' Val reads the digits after the first comma and stops at the first
                    ' non-numeric character. "...,17" gives 17, and a line with no number gives 0.
                    todayCount = Val(Mid(lineStr, InStr(lineStr, ",") + 1))
                End If
            End If
            Return True
        Catch ex As Exception
            MsgBox("오류 발생 :: " & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    Private Function saveLocalFile() As Boolean
        Try
            Dim path, labelStr, Filename, str As String
            Dim Year As String = DateAndTime.Year(Now)
            Dim Month As String = Format(Now, "MM")
            Dim Day As String = Format(Now, "dd")
            labelStr = "TestDate,Count"

            path = System.AppDomain.CurrentDomain.BaseDirectory & "\TestCount"
            If Dir(path, vbDirectory) = "" Then
                MkDir(path)
            End If

            Filename = path & "\" & Year & "_" & Month & ".csv"

            ' loadLocalFile looks up this line by its own TodayStr, so NowDate must use the same
            ' "yyyy-MM-dd" form for a saved count to be found again. For example, a count of 17
            ' writes NowDate & ",17".
            str = NowDate & "," & todayCount

            If File.Exists(Filename) Then
                labelStr = File.ReadAllText(Filename, System.Text.Encoding.UTF8)
                ' An empty file, or one holding only a line break, is rewritten from the header.
                If labelStr = vbCrLf Or labelStr = Nothing Or labelStr = "" Then
                    labelStr = "TestDate,Count" & vbCrLf & str & vbCrLf
                Else
                    ' Keeps only the text before the first occurrence of NowDate, then appends the
                    ' new line. Today's line must therefore be the last one in the file, or the
                    ' lines after it are dropped.
                    If UBound(Split(labelStr, NowDate)) > 0 Then        '配열 Split函數로 指定文字로 分離 해서
                        '이전 값을 삭제 후 다시 생성
                        labelStr = Mid(labelStr, 1, InStr(labelStr, NowDate) - 1)
                        labelStr = labelStr & str & vbCrLf
                    Else
                        labelStr = labelStr & str & vbCrLf
                    End If
                End If
            Else
                labelStr = "TestDate,Count" & vbCrLf & str & vbCrLf
            End If

            ' Encoding.UTF8 writes a byte order mark. ReadAllText skips it when reading, so it
            ' does not appear in the header text.
            File.WriteAllText(Filename, labelStr, Encoding.UTF8)

            Return False
        Catch ex As Exception
            MsgBox("오류 발생 :: " & ex.Message, MsgBoxStyle.Critical)
            TestError = False
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Reads Config.ini from the program's folder. Each section's lines go to its loader by their
    ''' position: a line is "name=value", the name only documents the value. [Mode] holds the model
    ''' and step chosen last, selected again here.
    ''' </summary>
    Private Sub ConfigIniLoad()
        Try
            Dim Filename As String = System.AppDomain.CurrentDomain.BaseDirectory & "\Config.ini"
            If Not File.Exists(Filename) Then Exit Sub
            Dim section As String = ""
            Dim pos As Short = 0
            Dim mode As New Dictionary(Of String, String)
            For Each line As String In File.ReadAllLines(Filename, Encoding.UTF8)
                line = line.Trim()
                If line = "" Or line.StartsWith(";") Then Continue For
                If line.StartsWith("[") Then
                    section = line.Trim("[]".ToCharArray())
                    pos = 0
                    Continue For
                End If
                Dim key As String = Mid(line, 1, InStr(line, "=") - 1).Trim()
                Dim value As String = Mid(line, InStr(line, "=") + 1).Trim()
                Select Case section
                    Case "LED" : LED_LoadTxb(pos, value)
                    Case "RF" : RF_LoadTxb(pos, value)
                    Case "MC" : MC_LoadTxb(pos, value)
                    Case "EP" : EP_LoadTxb(pos, value)
                    Case "Standard" : Standard_LoadTxb(pos, value)
                    Case "EquipList" : EquipList_LoadTxb(value)
                    Case "Equip" : Equip_LoadTxb(pos, value)
                    Case "Mode" : mode(key) = value
                End Select
                pos += 1
            Next
            If mode.ContainsKey("Model") Then
                For i = 0 To comboBoxModel.Items.Count - 1
                    If comboBoxModel.Items(i).Key = mode("Model") Then comboBoxModel.SelectedIndex = i
                Next
            End If
            If mode.ContainsKey("Step") Then
                For i = 0 To comboBoxVerificationStep.Items.Count - 1
                    If comboBoxVerificationStep.Items(i).Value = mode("Step") Then comboBoxVerificationStep.SelectedIndex = i
                Next
            End If
        Catch ex As Exception
            MsgBox("오류 발생 :: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the chosen model and step in the [Mode] section of Config.ini, once loading is over.
    ''' </summary>
    Private Sub modeConfigSave()
        If modeSaveSwitch = False Then Exit Sub
        Try
            Dim Filename As String = System.AppDomain.CurrentDomain.BaseDirectory & "\Config.ini"
            Dim lines As New List(Of String)
            If File.Exists(Filename) Then lines.AddRange(File.ReadAllLines(Filename, Encoding.UTF8))
            Dim at As Integer = lines.IndexOf("[Mode]")
            If at = -1 Then
                lines.Add("[Mode]")
                at = lines.Count - 1
            End If
            Do While at + 1 < lines.Count AndAlso Not lines(at + 1).StartsWith("[")
                lines.RemoveAt(at + 1)
            Loop
            lines.InsertRange(at + 1, {"Model=" & ModelName, "Step=" & VerificationStep})
            File.WriteAllLines(Filename, lines, Encoding.UTF8)
        Catch ex As Exception
            MsgBox("오류 발생 :: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
