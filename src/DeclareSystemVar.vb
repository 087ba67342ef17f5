Imports AppendTools._CryptorEngine
Imports AppendTools.ProcFunction
Imports System.Runtime
''' <summary>
''' Shared state lives in public module fields that any form can read or write directly. The
''' fixed-size arrays carry values between forms and hold order-line data. Each array bound is an
''' upper index, so every array has one more element than its declared number.
''' </summary>
Public Module DeclareSystemVar


    ''' <summary>
    ''' There is no initializer, so this stays Nothing until some caller assigns it.
    ''' </summary>
    Public v_StrToDayDate As String
    Public v_ProductVersion As String = ""
    Public v_ProGressStep As Integer = 1
    Public v_ProGress_pStep As Integer = 1
    ''' <summary>
    ''' A single instance is created when the module initializes, and every caller shares it.
    ''' </summary>
    Public v_WorkProGressBar As New ProGressBar
    Public v_eNULL As String = "ZNULL"
    ''DataGridView Load Data Set Cancel
    Public v_CancelLoadDataSet As Boolean = False
    '取得電腦總內存
    Public v_TotalPhyMemory As ULong = My.Computer.Info.TotalPhysicalMemory
    '內存超標
    Public v_IsMemoryOverLimit As Boolean = False
    '線程等待最大次數
    Public v_WaitMaxCnt As Short = 500
    Public v_MemUsagePrecentLimit As Decimal = 90
    ''----[ 操作系統記憶體使用 ] ----
    Public v_cCountry As String = "United States"
    '開啟線程是否進行運行
    Public v_cThreadRunning(5) As Boolean
    ''設定倉庫存否 0.通過 1.已通過 2.不通過 默認則為 0 ''------------------ 0:保留（庫存確認後，則自動確認過帳） ''[1].立帳（要求）[1]｜自動確認 ''[2].立帳（採購）[2] ''[3].立帳（訂單）[3] ''[4].立帳（完成）[4]｜自動確認 ''[5].立帳（板單）[5] ''[6].倉庫調整[6]｜自動確認中 ''[7].倉庫盤點 ''[8].異動（採購）[8] ''[9].異動（盤點）[9] ''[10].異動（入庫）[10] ''[11].異動（存貨轉調）[11] ''[12].異動（訂單）[12] ''--[預設作廢標記] [?].作廢 ''------------------ 應從（立帳 / 異動 中 設立）
    Public v_cWareHouseOpt(12) As Boolean
    Public v_Msg As String = "Message"
    Public v_ans As String = "Yes"
    '訊息Icon
    Public v_MsgIcon As Integer = 1
    Public v_SaveMessage As String = ""
    Public v_ExitMessage As String = ""
    Public v_RefreshMessage As String = ""
    Public v_DataGridMessage As String = ""
    Public v_ThreadRunMessage As String = ""
    ''' <summary>
    ''' (50) gives 51 slots, 0 through 50, and the numeric, integer and flag arrays below hold 26,
    ''' 26 and 11.
    ''' </summary>
    Public v_PassVarC(50) As String
    Public v_PassVarN(25) As Decimal
    Public v_PassVarI(25) As Integer
    Public v_PassVarL(10) As Boolean
    Public v_SendToAry(50) As String
    Public v_OpenFormsL(25) As Boolean
    '定型單身Q3矩陣
    Public v_SalesCallH(45) As String
    ''' <summary>
    ''' This has 11 slots while discounts and quantities have 13, so a loop over all three must stop
    ''' at index 10.
    ''' </summary>
    Public v_OrderPrice(10) As Decimal
    Public v_OrderDisc(12) As Single
    ''' <summary>
    ''' Short caps each quantity at 32767; assigning more throws OverflowException under default
    ''' checking.
    ''' </summary>
    Public v_OrderQty(12) As Short

End Module
