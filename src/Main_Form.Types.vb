' Holds part of the main form's declarations: controls declared WithEvents so handlers can attach
' to them through Handles clauses, private enumerations whose members number connection kinds,
' test steps, data fields, form layouts and run states, and a public structure that groups test
' values into per-measurement arrays. Nothing here runs on its own; the enumerations and the
' structure only give names and shapes to values that other parts of the form use.
Imports System.Net.Mail
Imports AForge.Video.DirectShow
Imports MySql.Data.MySqlClient
Imports Npgsql

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents gbMode As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents comboBoxVerificationStep As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents comboBoxModel As ComboBox
    Friend WithEvents checkBoxMcUse As CheckBox
    Friend WithEvents checkBoxEpUse As CheckBox
    Friend WithEvents checkBoxRfUse As CheckBox
    Friend WithEvents checkBoxHfUse As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents txbTDSNHead As TextBox
    Friend WithEvents Label3 As Label

    ''' <summary>
    ''' MAXConnect follows the last real kind, so its value 2 equals the number of connection kinds
    ''' and can size per-kind arrays or bound loops.
    ''' </summary>
    Private Enum ConnectList
        USB = 0
        GPIB = 1
        MAXConnect = 2
    End Enum

    Private Enum HifuTest_Diff
        Step1_2
        Step2_3
    End Enum

    Private Enum HifuTest_Step
        Step1
        Step2
        step3
        step4
        step5

    End Enum

    Private Enum TD_Data
        TestStep
        TestDate
        Freq
        Grade
        power
        motor
    End Enum

    Private Enum TempData
        DivTemp
        CartTemp
        CPUTemp
    End Enum

    ''' <summary>
    ''' Every array field starts as Nothing when the structure is created and must be allocated
    ''' before its elements are written; assigning the structure copies its fields, but the arrays
    ''' inside stay shared references.
    ''' </summary>
    Public Structure TestDataList
        Public Test_Serial As String
        Public Test_Firmware As String
        Public Test_Battery As Single
        Public Test_Temperature As Double()
        Public Test_HFData As Double()
        Public Test_HFInterval As Single()
        Public Test_RFVRMS As Single()
        Public Test_RFFreq As Short()
        Public Test_RFPWidth As Single()
        Public Test_RFNWidth As Single()
        Public Test_MCVpp As Single()
        Public Test_MCWidth As Single()
        Public Test_MCFreq As Single()
        Public Test_EPVpp As Single()
        Public Test_EPFreq As Single()
        Public Test_EPPWidth As Single()
        Public Test_EPNWidth As Single()
    End Structure

    Private Enum TestList
        Start
        HIFU
        RF
        MC
        EP
        Battey
        Temp
        DataWrite
        MESreg
        DBWrite
        COUNT
        CSV
        Firmware
        Wait
    End Enum

    Private Enum TestStepList
        ''' <summary>
        ''' Later members count up from 21 without explicit values: HF_NEWFail is 22 and RF_ReFail
        ''' is 28.
        ''' </summary>
        HF_NewSuc = 21
        HF_NEWFail
        RF_NewSuc
        RF_NewFail
        HF_ReSuc
        HF_ReFail
        RF_ReSuc
        RF_ReFail

    End Enum

    Private Enum formTypeList
        full = 0
        iqcHFRFEP
        iqcHF
        iqcRFEP
        iqcDsHF
        prdHF
        prdRFMCEP
        prdRFEP
        prdDsHF
        company
        ''' <summary>
        ''' MAX_FORM_TYPE takes 10, the count of layouts from full (0) through company (9).
        ''' </summary>
        MAX_FORM_TYPE
    End Enum

    Private Enum testRunningList
        Running
        Fail
        Success
    End Enum

End Class
