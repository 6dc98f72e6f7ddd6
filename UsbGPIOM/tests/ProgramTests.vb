Imports System.Drawing
Imports System.Reflection

''' <summary>
''' The window's commands, run on the board's stand-in as a user runs them, in the order written.
''' </summary>
<TestCaseOrderer("UsbGPIOM.Tests.DeclarationOrderer", "UsbGPIOM.Tests")>
Public Class ProgramTests
    Implements IClassFixture(Of RunningProgram)

    ''' <summary>
    ''' A label with every bit off, in the " 0"/" 1" pairs that DisplayIOM writes, bit 0 leftmost.
    ''' </summary>
    Private Const AllOff As String = " 0 0 0 0 0 0 0 0"
    ''' <summary>
    ''' One fixture is shared by every test in the class, so the form, its open device and PTiom
    ''' carry over from test to test; that is why the tests run in declaration order and several put
    ''' back what they change.
    ''' </summary>
    Private ReadOnly Program As RunningProgram
    Private ReadOnly Form As frmGpioMain

    Public Sub New(ByVal program As RunningProgram)
        Me.Program = program
        Form = program.Form
    End Sub

#Region "Start and exit"

    <Fact>
    Public Sub StartShowsTheSavedPositionAndBlockWithCommOff()
        ' The start must place the window at the saved left and top and check the radio button for
        ' the saved block; PTiom stores the block times 16, hence the division.
        Assert.Equal(New Point(RunningProgram.SavedLeft, RunningProgram.SavedTop), Program.OnForm(Function() Form.Location))
        Assert.True(Program.OnForm(Function() Form.optPort(RunningProgram.SavedBlock \ 16).Checked))
        Assert.Equal("Comm Off", Status())
    End Sub

    <Fact>
    Public Sub WhatTheExitSavesTheStartReadsBack()
        ' Runs on the form's thread: it saves known values, zeroes the globals, then reads them
        ' back through frmGpioMainInit, so only what the save wrote can come back.
        Dim read As Integer() = Program.OnForm(Function()
                                                   IoFrmTop = 33 : IoFrmLeft = 44 : PTiom = &H10 : ComMod = 1
                                                   frmGpioMainSave()
                                                   IoFrmTop = 0 : IoFrmLeft = 0 : PTiom = 0 : ComMod = 0
                                                   frmGpioMainInit()
                                                   Return New Integer() {IoFrmTop, IoFrmLeft, PTiom, ComMod}
                                               End Function)
        Assert.Equal(New Integer() {33, 44, &H10, 1}, read)
    End Sub

#End Region

#Region "Window commands"

    <Fact>
    Public Sub OpenTurnsCommOnAndMonitorsTheSelectedBlock()
        ' Block 2 is chosen before opening, so cmdOpen_Click computes L = PTiom \ 16 = 2 and
        ' applies that block's mask.
        SelectBlock(2)
        Program.OnForm(Sub() Form.cmdOpen.PerformClick())
        ' WaitFor is needed because the status and label text change only when the 100 ms timer
        ' polls the board.
        Assert.True(RunningProgram.WaitFor(Function() Status() = "Comm  On"))
        Assert.True(Program.OnForm(Function() Enumerable.Range(0, 8).All(Function(n) Form.lblOut(n).Enabled AndAlso Form.lblInp(n).Enabled)))
        Assert.True(RunningProgram.WaitFor(Function() OutText(7) = AllOff AndAlso InText(7) = AllOff))
    End Sub

    <Fact>
    Public Sub SelectingABlockEnablesItsFittedLabelsAndPollsIt()
        ' &H12 is block 1, label 2; bit 1 is turned on there so that switching blocks can show
        ' whose outputs are displayed.
        Program.OnForm(Sub() BitOn(&H12, 1))
        SelectBlock(3)
        Assert.Equal(&H30, Program.OnForm(Function() CInt(PTiom)))
        ' The fixture's board fits nothing in block 3, so SetPortEnable disables all sixteen
        ' labels while still setting PTiom to &H30.
        Assert.True(Program.OnForm(Function() Enumerable.Range(0, 8).All(Function(n) Not Form.lblOut(n).Enabled AndAlso Not Form.lblInp(n).Enabled)))
        SelectBlock(1)
        Assert.True(Program.OnForm(Function() Enumerable.Range(0, 8).All(Function(n) Form.lblOut(n).Enabled)))
        ' Bit 1 is the second pair of characters, so label 2 of block 1 reads " 0 1 0 0 0 0 0 0".
        Assert.True(RunningProgram.WaitFor(Function() OutText(2) = " 0 1 0 0 0 0 0 0"))
        SelectBlock(0)
        ' Outputs are held per block at PT * 8, so block 0's label 2 shows its own all-off bits,
        ' not block 1's.
        Assert.True(RunningProgram.WaitFor(Function() OutText(2) = AllOff))
        ' The bit is turned off again so later tests start from all outputs off.
        Program.OnForm(Sub() BitOff(&H12, 1))
    End Sub

    <Fact>
    Public Sub ClickingABitCellTurnsItOnThenOff()
        SelectBlock(2)
        ' Label 5 of block 2 is address &H25; bit 6 is the seventh pair of characters.
        ClickBit(5, 6)
        ' The assertion shows the fixture's board reflecting the output on the matching input. The
        ' wait also matters for the next click: lblOut_MouseDown reads the label text, so it must
        ' already show " 1" for the click to call BitOff.
        Assert.True(RunningProgram.WaitFor(Function() OutText(5) = " 0 0 0 0 0 0 1 0" AndAlso InText(5) = " 0 0 0 0 0 0 1 0"))
        ClickBit(5, 6)
        Assert.True(RunningProgram.WaitFor(Function() OutText(5) = AllOff AndAlso InText(5) = AllOff))
    End Sub

    <Fact>
    Public Sub AllPortClearTurnsEveryOutputOff()
        SelectBlock(2)
        ClickBit(1, 0)
        ClickBit(3, 7)
        ' Both bits must be seen on before the clear, or the final check could pass without
        ' AllOutCls doing anything.
        Assert.True(RunningProgram.WaitFor(Function() OutText(1) <> AllOff AndAlso OutText(3) <> AllOff))
        Program.OnForm(Sub() Form.cmdOutClr.PerformClick())
        Assert.True(RunningProgram.WaitFor(Function() OutText(1) = AllOff AndAlso OutText(3) = AllOff AndAlso InText(3) = AllOff))
    End Sub

    <Fact>
    Public Sub GpibReceiveShowsWhatSendSentToThatAddress()
        ' Everything runs in one call on the form's thread, so no timer poll runs between the
        ' sends and the replies read from gRcv.
        Dim shown As String() = Program.OnForm(Function()
                                                   Form.cmdGpInit.PerformClick()
                                                   Dim init As String = gRcv
                                                   ' Index 4 is GPIB address 5, since the list holds 1
                                                   ' to 15.
                                                   Form.cmbGpAdr.SelectedIndex = 4
                                                   Form.txtGpSnd.Text = "F1,R5,PR1"
                                                   Form.cmdGpSnd.PerformClick()
                                                   Form.cmdGpRcv.PerformClick()
                                                   Dim atFive As String = Form.txtGpRcv.Text
                                                   Form.cmbGpAdr.SelectedIndex = 5
                                                   Form.cmdGpRcv.PerformClick()
                                                   Return {init, Form.lblGpSt.Text, atFive, Form.txtGpRcv.Text}
                                               End Function)
        ' cmdGpRcv_Click drops the reply's first three characters, so the text sent comes back
        ' alone; address 6 was sent nothing and shows empty.
        Assert.Equal({"GI:0", "GS:0", "F1,R5,PR1", ""}, shown)
    End Sub

    <Fact>
    Public Sub AudioSettingsReachTheGenerator()
        Dim replies As String() = Program.OnForm(Function()
                                                     ' Index 12 is " #". OrgFlg is 0 after load, so the
                                                     ' change calls SetDTMF, and the board replies with
                                                     ' the index as two hex digits, 0C.
                                                     Form.cmbDtmf.SelectedIndex = 12
                                                     Dim dtmf As String = gRcv
                                                     Form.txtFreq.Text = "1000"
                                                     Form.cmdOscSet.PerformClick()
                                                     Dim freq As String = gRcv
                                                     Form.txtLev(0).Text = "-10"
                                                     Form.txtLev(1).Text = "-70"
                                                     Form.cmdLevel.PerformClick()
                                                     Return {dtmf, freq, gRcv}
                                                 End Function)
        ' A frequency of 1000 comes back as 03E8, its hex value, and a level of -10 as 0A.
        Assert.Equal({"KD:0C", "KF:03E8", "KL:0A40"}, replies)
    End Sub

    <Fact>
    Public Sub DialPulseCheckShowsCountRateAndSpeed()
        ' The environment variable sets what the fixture's board reports for the dial; it is
        ' removed in Finally so later tests see no dial.
        Environment.SetEnvironmentVariable("FTD2XX_DIAL", "3,60,40")
        Try
            Dim shown As String() = Program.OnForm(Function()
                                                       Form.cmdDpChk.PerformClick()
                                                       Return {Form.lblStat.Text, Form.lblDpNum.Text, Form.lblRate.Text, Form.lblPPS.Text}
                                                   End Function)
            Assert.Equal({"0", "3", "60.00", "10.00"}, shown)
        Finally
            Environment.SetEnvironmentVariable("FTD2XX_DIAL", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' cmdBitOnOff_Click sends "KW120001770": pole 1 from the default list entry, address 20, bit
    ''' 0, and 6000 as &amp;H1770 padded to five digits. The width read back is 6000, which
    ''' cmdGetWidth_Click divides by 10 to show 600.0.
    ''' </summary>
    <Fact>
    Public Sub BitOnOffPulseIsMeasuredByGetPulseWidth()
        Dim shown As String() = Program.OnForm(Function()
                                                   Form.txtBitTimeOnOf.Text = "6000"
                                                   Form.txtBitAdrOnOf.Text = "20"
                                                   Form.cmbBitOnOf.SelectedIndex = 0
                                                   Form.cmdBitOnOff.PerformClick()
                                                   Form.txtBitAdrWidth.Text = "20"
                                                   Form.cmbBitWidth.SelectedIndex = 0
                                                   Form.cmdGetWidth.PerformClick()
                                                   Return {Form.lblStat2.Text, Form.lblWidth.Text}
                                               End Function)
        Assert.Equal({"0", "600.0"}, shown)
    End Sub

    <Fact>
    Public Sub CloseTurnsCommOffAndDisablesTheLabels()
        ' After the close it opens again, so the tests that follow still talk to an open board.
        Program.OnForm(Sub() Form.cmdClose.PerformClick())
        Assert.Equal("Comm Off", Status())
        Assert.True(Program.OnForm(Function() Form.cmdOpen.Enabled AndAlso Enumerable.Range(0, 8).All(Function(n) Not Form.lblOut(n).Enabled)))
        Program.OnForm(Sub() Form.cmdOpen.PerformClick())
        Assert.True(RunningProgram.WaitFor(Function() Status() = "Comm  On"))
    End Sub

#End Region

#Region "Rules the commands rest on"

    <Fact>
    Public Sub FittedNibblesEnableTheirHalfOfEachBlock()
        ' "05" sets bits 0 and 2 of SELBD, so SetEnablePortNum gives blocks 0 and 1 the mask &H0F
        ' and block 2 none.
        Environment.SetEnvironmentVariable("FTD2XX_FITTED", "05")
        Try
            ' SetEnablePortNum must run before the blocks are selected, since SetPortEnable only
            ' reads the PTNUM it filled.
            Program.OnForm(Sub() Form.SetEnablePortNum())
            For Each block As Integer In {0, 1}
                SelectBlock(block)
                Assert.Equal({True, True, True, True, False, False, False, False},
                             Program.OnForm(Function() Enumerable.Range(0, 8).Select(Function(n) Form.lblOut(n).Enabled).ToArray()))
            Next
            SelectBlock(2)
            Assert.True(Program.OnForm(Function() Enumerable.Range(0, 8).All(Function(n) Not Form.lblInp(n).Enabled)))
        Finally
            Environment.SetEnvironmentVariable("FTD2XX_FITTED", Nothing)
            ' With the variable removed, running it again restores the board's usual masks for
            ' later tests.
            Program.OnForm(Sub() Form.SetEnablePortNum())
        End Try
    End Sub

    <Fact>
    Public Sub LevelsArePositiveCutToZeroAndKeep63()
        ' A positive level becomes 00 and -63 becomes 3F.
        Assert.Equal("KL:003F", Program.OnForm(Function()
                                                   SetLevel(5, -63)
                                                   Return gRcv
                                               End Function))
    End Sub

    <Fact>
    Public Sub ReplyOfAnotherCommandIsRetriedThenRefused()
        ' The first request gets a reply to a command other than the one it asked about and
        ' returns -1; a plain "GI" afterwards returns 0.
        Dim results As Short() = Program.OnForm(Function() New Short() {UsbSndGetRep("X" & vbCr & "GI", 0), UsbSndGetRep("GI", 0)})
        Assert.Equal(New Short() {-1, 0}, results)
    End Sub

    <Fact>
    Public Sub DialPulseCheckWithNoDialReportsStatusOneAndNoRates()
        Dim shown As String() = Program.OnForm(Function()
                                                   Form.txtDptime.Text = "10"
                                                   Form.cmdDpChk.PerformClick()
                                                   Return {Form.lblStat.Text, Form.lblDpNum.Text, Form.lblRate.Text, Form.lblPPS.Text}
                                               End Function)
        ' With no dial, the status is 1 and the count 0; the "###.00" format shows zero as ".00".
        Assert.Equal({"1", "0", ".00", ".00"}, shown)
    End Sub

    <Fact>
    Public Sub ReadingAReplyAsksTheDriverForNoMoreThanTheBufferHolds()
        Dim text As String = New String("A"c, 250)
        Dim read As Object() = Program.OnForm(Function()
                                                  ' Address 1 now holds 250 characters, so each GR01
                                                  ' reply is "GR:" and those characters.
                                                  SendGpib(1, text)
                                                  ' Two replies of 254 characters and their CRs wait: 508 bytes for a 300-character buffer.
                                                  USB_Write("GR01", 0) : USB_Write("GR01", 0)
                                                  Dim er As Short = UsbGetRep(1000)
                                                  Return {er, gRcv, BytesRead}
                                              End Function)
        ' BytesRead shows the driver was asked for exactly 300 bytes, and gRcv holds only the
        ' first reply.
        Assert.Equal(New Object() {0S, "GR:" & text, 300}, read)
    End Sub

    <Fact>
    Public Sub ReadErrorWithBytesQueuedEndsTheWaitAsAnError()
        ' The board's handle fails while a reply is still queued, as when it is pulled out.
        Dim waiting As IAsyncResult = Form.BeginInvoke(New Func(Of Object())(Function()
                                                                                  USB_Write("GI", 0)
                                                                                  ' The queue status leaves a reply counted in
                                                                                  ' RxBytes; closing the handle then makes the next
                                                                                  ' read fail while bytes are still queued.
                                                                                  flg = FT_GetQueueStatus(TargHandle, RxBytes)
                                                                                  flg = FT_Close(TargHandle)
                                                                                  Dim er As Short = UsbGetRep(10000)
                                                                                  Dim fatal As Boolean = flFatalError
                                                                                  ' Opening the board again leaves it usable for later
                                                                                  ' tests.
                                                                                  USB_Open()
                                                                                  Return {er, fatal}
                                                                              End Function))
        Dim ended As Boolean = waiting.AsyncWaitHandle.WaitOne(5000)
        ' The error ends the 10 s wait at once; a wait still going is let go by opening the board again.
        If Not ended Then USB_Open()
        Dim result As Object() = CType(Form.EndInvoke(waiting), Object())
        Assert.True(ended)
        ' UsbGetRep returns -1 and sets flFatalError, well before its 10 s limit.
        Assert.Equal(New Object() {-1S, True}, result)
    End Sub

#End Region

    Private Function Status() As String
        ' The label text starts with spn, so it is trimmed before comparing.
        Return Program.OnForm(Function() Form.lblConf.Text).Trim()
    End Function

    Private Function OutText(ByVal index As Short) As String
        Return Program.OnForm(Function() Form.lblOut(index).Text)
    End Function

    Private Function InText(ByVal index As Short) As String
        Return Program.OnForm(Function() Form.lblInp(index).Text)
    End Function

    Private Sub SelectBlock(ByVal index As Short)
        Program.OnForm(Sub()
                           ' Unchecking first makes PerformClick raise CheckedChanged even when
                           ' the block is already selected, so SetPortEnable always runs again.
                           Form.optPort(index).Checked = False
                           Form.optPort(index).PerformClick()
                       End Sub)
    End Sub

    ''' <summary>A left click in the middle of a bit's cell of an OUT label, at 96 dots an inch.</summary>
    Private Sub ClickBit(ByVal label As Short, ByVal bit As Integer)
        ' OnMouseDown is protected, so it is reached by reflection; it raises MouseDown, which
        ' lblOut_MouseDown handles.
        Dim onMouseDown As MethodInfo = GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' The cell starts after the 7-twip margin, and 88 twips in lies within the 24 to 168
        ' window. For bit 6: 7 + 912 + 88 = 1007 twips, 67 pixels at 15 twips each, read back as
        ' 1005 twips, giving w = 12 and cw = 86.
        Dim twipsX As Integer = 7 + 152 * bit + 88
        ' Y = 5 pixels is 75 twips, inside the 24 to 144 band of the first row.
        Program.OnForm(Sub() onMouseDown.Invoke(Form.lblOut(label), {New MouseEventArgs(MouseButtons.Left, 1, twipsX \ 15, 5, 0)}))
    End Sub
End Class
