Imports System.Globalization

''' <summary>
''' Shared procedures (p_) and functions (f_) that every screen calls, both as Main.x and bare.
''' They read and write the shared state declared in DeclareSystemVar.
''' </summary>
Public Module Main

    ' Show or step the shared progress window: True opens it with the number of steps to come,
    ' False moves it on as the steps left count down to 0. The caller hides it. Only True shows
    ' it: under Mono a loader's step can arrive after the load has ended and hidden the window.
    Public Sub p_ProGressBar(ByVal t_Start As Boolean, ByVal t_Title As String, ByVal t_Steps As Integer)
        If t_Start Then
            v_CancelLoadDataSet = False
            v_ProGressStep = t_Steps + 1
            v_WorkProGressBar.m_ProgressBar.Maximum = v_ProGressStep
        End If
        v_WorkProGressBar.Text = t_Title
        v_WorkProGressBar.m_ProgressBar.Value = Math.Max(0, Math.Min(v_ProGressStep, v_ProGressStep - t_Steps))
        If t_Start AndAlso Not v_WorkProGressBar.Visible Then v_WorkProGressBar.Show()
        v_WorkProGressBar.Refresh()
    End Sub

    ' Ask v_Msg with the icon that v_MsgIcon names; v_ans becomes "Yes" or "No".
    Public Sub p_GetYesNo()
        v_ans = MsgBox(v_Msg, MsgBoxStyle.YesNo Or f_MsgIconStyle()).ToString()
    End Sub

    ' Show v_Msg with the icon that v_MsgIcon names and an OK button.
    Public Sub p_GetOkOnly()
        MsgBox(v_Msg, MsgBoxStyle.OkOnly Or f_MsgIconStyle())
    End Sub

    ' v_MsgIcon: 1 Critical, 2 Question, 3 Exclamation, 4 Information.
    Private Function f_MsgIconStyle() As MsgBoxStyle
        Return CType(v_MsgIcon * 16, MsgBoxStyle)
    End Function

    ' Work out the system memory in use against v_MemUsagePrecentLimit, set v_IsMemoryOverLimit and
    ' show the figures on the main menu when it is open.
    Public Sub p_SysMemoryTest()
        Dim t_Avail As ULong = My.Computer.Info.AvailablePhysicalMemory
        Dim t_Usage As Decimal = Math.Round(CDec(v_TotalPhyMemory - t_Avail) * 100D / CDec(v_TotalPhyMemory), 1)
        v_IsMemoryOverLimit = t_Usage > v_MemUsagePrecentLimit
        Dim t_Menu As Form = Application.OpenForms("MainMenu")
        If t_Menu Is Nothing Then Exit Sub
        t_Menu.Controls.Find("MainTotalMemory", True)(0).Text = Format(v_TotalPhyMemory / 1048576, "#,##0") & " MB"
        t_Menu.Controls.Find("MainMemoryAvail", True)(0).Text = Format(t_Avail / 1048576, "#,##0") & " MB"
        t_Menu.Controls.Find("MainMemoryGCusage", True)(0).Text = Format(GC.GetTotalMemory(False) / 1048576, "#,##0.0") & " MB"
        t_Menu.Controls.Find("MainMemoryUsage", True)(0).Text = t_Usage.ToString("0") & "%"
        t_Menu.Controls.Find("MainMemoryLimit", True)(0).Text = v_MemUsagePrecentLimit.ToString("0") & "%"
    End Sub

    ' Code 24: the current date and time as MM/dd/yyyy HH:mm:ss.
    Public Function f_ReturnValuesC(ByVal t_Code As Integer, ByVal t_Opt As Integer) As String
        If t_Code = 24 Then Return Date.Now.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture)
        Return ""
    End Function

    ' Write the date as MM/dd/yyyy (with HH:mm:ss when asked) into v_StrToDayDate.
    Public Function f_ReturnStrDate(ByVal t_WithTime As Boolean, ByVal t_Date As Object) As String
        v_StrToDayDate = CDate(t_Date).ToString(If(t_WithTime, "MM/dd/yyyy HH:mm:ss", "MM/dd/yyyy"), CultureInfo.InvariantCulture)
        Return v_StrToDayDate
    End Function

    ' Write the first of the date's month as MM/01/yyyy (with HH:mm:ss when asked) into v_StrToDayDate.
    Public Function f_ReturnFirstOfMonthStrDate(ByVal t_WithTime As Boolean, ByVal t_Date As Object) As String
        v_StrToDayDate = CDate(t_Date).ToString(If(t_WithTime, "MM/01/yyyy HH:mm:ss", "MM/01/yyyy"), CultureInfo.InvariantCulture)
        Return v_StrToDayDate
    End Function

    ' The value as text without any blanks.
    Public Function f_ReturnStripedStr(ByVal t_Value As Object) As String
        If t_Value Is Nothing OrElse IsDBNull(t_Value) Then Return ""
        Return CStr(t_Value).Replace(" ", "")
    End Function

    ' True when t_Find occurs in t_Text; an empty t_Find is never present.
    Public Function f_IsThisCharPresent(ByVal t_Text As String, ByVal t_Find As String) As Boolean
        Return t_Find <> "" AndAlso InStr(t_Text, t_Find) > 0
    End Function

    ' A measurement such as 1.3125 as whole inches and sixteenths reduced: "1-5/16", "0-3/4", "2".
    ' Text that is not a number comes back as it is.
    Public Function f_ReturnFractions(ByVal t_Value As String) As String
        If Not IsNumeric(t_Value) Then Return Trim(t_Value)
        Dim t_Sixteenths As Integer = CInt(Math.Round(CDec(t_Value) * 16D, MidpointRounding.AwayFromZero))
        Dim t_Whole As Integer = t_Sixteenths \ 16
        Dim t_Num As Integer = t_Sixteenths Mod 16
        If t_Num = 0 Then Return t_Whole.ToString()
        Dim t_Den As Integer = 16
        Do While t_Num Mod 2 = 0
            t_Num \= 2
            t_Den \= 2
        Loop
        Return t_Whole.ToString() & "-" & t_Num.ToString() & "/" & t_Den.ToString()
    End Function

End Module
