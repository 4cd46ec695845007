Imports Breeze.General

Public Class CodeFunctionsTests

    <Fact>
    Public Sub Codes_AreClassifiedAndCombined()
        Assert.True(IsMonitorCodeDown(MCEnum.MC_ProcessDown))
        Assert.True(IsMonitorCodeSubstitutedData(MCEnum.MC_Substitute_30DayMax))
        Assert.Equal(MCEnum.MC_Calibration, CombineMonitorCodes(MCEnum.MC_Substitute_30DayMax, MCEnum.MC_Calibration))
        Assert.True(IsProcessCode(PCEnum.PC_Normal))
        Assert.False(IsProcessCode(CType(10, PCEnum)))
        Assert.Equal(PCEnum.PC_Startup, CombineProcessCodes(PCEnum.PC_Normal, PCEnum.PC_Startup))
        Assert.Equal(PCEnum.PC_Other, CombineProcessCodes(PCEnum.PC_Other, PCEnum.PC_ProcessDown))
        Assert.True(MODCFunctions.IsMODCAvailable(MODCFunctions.MODCEnum.OtherQA54))
    End Sub

    ' The classes must agree with the priority table: down beats everything, then invalid codes,
    ' then good (including substituted) data, and normal data loses to any other code.
    <Fact>
    Public Sub EveryMonitorCode_RanksAsItsClass()
        For mc As MCEnum = MCEnum.MC_Smallest To MCEnum.MC_Largest
            If Not IsMonitorCode(mc) Then Continue For
            Dim down = IsMonitorCodeDown(mc), good = IsMonitorCodeGood(mc)
            Assert.False(down And good, mc.ToString())
            Assert.True(down = (CombineMonitorCodes(MCEnum.MC_LowestPriorityDown, mc) = mc), mc.ToString())
            Assert.True(good = (CombineMonitorCodes(mc, MCEnum.MC_LowestPriorityInvalid) <> mc), mc.ToString())
            If IsMonitorCodeSubstitutedData(mc) Then Assert.True(good, mc.ToString())
            If IsMonitorCodeUnknownUnitStatus(mc) Then Assert.False(good Or down, mc.ToString())
            If mc <> MCEnum.MC_Normal Then Assert.Equal(mc, CombineMonitorCodes(MCEnum.MC_Normal, mc))
        Next
    End Sub

    ' Codes outside 0-61, and the unused ones inside (1-10, 52, 53), are not monitor codes.
    <Theory>
    <InlineData(-1, False)>
    <InlineData(0, True)>
    <InlineData(10, False)>
    <InlineData(61, True)>
    <InlineData(62, False)>
    Public Sub IsMonitorCode_Range(ByVal code As Integer, ByVal expected As Boolean)
        Assert.Equal(expected, IsMonitorCode(CType(code, MCEnum)))
    End Sub

    ' An unused code still outranks good data, but not invalid data.
    <Fact>
    Public Sub UnusedMonitorCode_BeatsGoodData()
        Assert.Equal(CType(5, MCEnum), CombineMonitorCodes(MCEnum.MC_Substitute_Other, CType(5, MCEnum)))
        Assert.Equal(MCEnum.MC_DarsMalf, CombineMonitorCodes(CType(5, MCEnum), MCEnum.MC_DarsMalf))
    End Sub

    ' Only the excess-emissions codes count; values past the table are refused, not thrown.
    <Theory>
    <InlineData(5)>
    <InlineData(99)>
    <InlineData(-1)>
    Public Sub IsMODCAvailable_RefusesOthers(ByVal modc As Integer)
        Assert.False(MODCFunctions.IsMODCAvailable(modc))
    End Sub

End Class
