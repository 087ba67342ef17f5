''' <summary>
''' The shared rules every screen rests on: the Yes/No answer, the progress window, the memory
''' gate, the date strings and the cleaning of imported cell text.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub YesNoAnswerIsLeftInAns()
        v_Msg = "Save?"
        ' v_ans is preset to Yes, so finding No afterwards proves the prompt wrote it.
        v_ans = "Yes"
        Prompts.AnswerNext(DialogResult.No)
        ' Shows v_Msg as the message text and leaves the chosen answer in v_ans.
        Main.p_GetYesNo()
        Assert.Equal("No", v_ans)
        Assert.Equal({"Save?"}, Prompts.Shown)
    End Sub

    <Fact>
    Public Sub OnlyTheStartShowsTheProgressWindowSoALateStepLeavesItHidden()
        Main.p_ProGressBar(True, "Loading Customer Data...", 2)
        Assert.True(v_WorkProGressBar.Visible)
        ' Hiding the window stands in for the end of a load.
        v_WorkProGressBar.Hide()
        ' A loader's step that Mono delivers after the load has ended and hidden the window.
        Main.p_ProGressBar(False, "Loading Source Billing Data....", 0)
        Assert.False(v_WorkProGressBar.Visible)
    End Sub

    <Fact>
    Public Sub MemoryGateFollowsTheLimit()
        Dim t_Limit = v_MemUsagePrecentLimit
        Try
            ' A limit of 0 sets v_IsMemoryOverLimit, and 100 clears it.
            v_MemUsagePrecentLimit = 0
            p_SysMemoryTest()
            Assert.True(v_IsMemoryOverLimit)
            v_MemUsagePrecentLimit = 100
            p_SysMemoryTest()
            Assert.False(v_IsMemoryOverLimit)
        Finally
            v_MemUsagePrecentLimit = t_Limit
        End Try
    End Sub

    <Fact>
    Public Sub DateStringsAreWrittenAsTheCallersReadThem()
        Main.f_ReturnStrDate(True, #3/4/2021 1:05:06 PM#)
        ' With True, the text is month/day/year and 24-hour time, so 1:05:06 PM becomes 13:05:06.
        Assert.Equal("03/04/2021 13:05:06", v_StrToDayDate)
        Main.f_ReturnStrDate(False, #3/4/2021 1:05:06 PM#)
        Assert.Equal("03/04/2021", v_StrToDayDate)
        ' The day is replaced by 01, with no time since the first argument is False.
        Main.f_ReturnFirstOfMonthStrDate(False, #3/24/2021#)
        Assert.Equal("03/01/2021", v_StrToDayDate)
    End Sub

    <Fact>
    Public Sub FractionsAreSixteenthsReduced()
        ' Worked: 0.3125 is 5/16, 0.75 is 12/16 reduced to 3/4, and 0.5 is 8/16 reduced to 1/2.
        ' The whole part is always kept, even when it is 0, and a whole number gets no fraction.
        Assert.Equal("1-5/16", f_ReturnFractions("1.3125"))
        Assert.Equal("0-3/4", f_ReturnFractions("0.75"))
        Assert.Equal("2-1/2", f_ReturnFractions("2.5"))
        Assert.Equal("3", f_ReturnFractions("3"))
    End Sub

    <Fact>
    Public Sub CellTextLosesItsLineBreaks()
        ' CRLF and bare LF are both dropped outright, not turned into spaces. The space already
        ' before C stays.
        Assert.Equal("AB C", ValidationUtilities.f_ReturnWithOutReturnKey("AB" & vbCrLf & " C" & vbLf))
        Assert.Equal("", ValidationUtilities.f_ReturnWithOutReturnKey(""))
    End Sub

    <Fact>
    Public Sub AnEmptyCharacterIsNeverPresent()
        Assert.True(f_IsThisCharPresent("0123456789", "7"))
        ' An empty search character counts as absent.
        Assert.False(f_IsThisCharPresent("0123456789", ""))
        Assert.False(f_IsThisCharPresent("0123456789", "A"))
    End Sub

End Class
