''' <summary>
''' Checks GetOutTblNo: &amp;H23 gives slot 2 * 8 + 3 = 19, &amp;H37 gives 31, and &amp;H18 and
''' &amp;H40 both give slot 0.
''' </summary>
Public Class OutTableTests

    <Fact>
    Public Sub PortsMapToBlockTimesEightPlusPortAndTheRestToSlotZero()
        Dim slots As Integer() = New Short() {&H23, &H37, &H18, &H40}.Select(Function(p) CInt(GetOutTblNo(p))).ToArray()
        Assert.Equal(New Integer() {19, 31, 0, 0}, slots)
    End Sub
End Class
