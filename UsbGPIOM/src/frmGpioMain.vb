' Drives a USB GPIO/GPIB test board from one form. Open and Close switch both the device and the
' UI between states tracked by CloseF. While the device is open, a 100 ms timer polls the selected
' port and redraws the eight input and eight output labels as bit strings. SetEnablePortNum reads
' the board's enable mask into PTNUM, and SetPortEnable applies it whenever a port radio button is
' chosen. Other buttons build hex command strings for GPIB, DTMF, oscillator, dial-pulse and
' pulse-timing functions, pausing the timer for the longer exchanges; the FC, FB and GPIB-send
' replies are read back from gRcv.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmGpioMain
    Inherits System.Windows.Forms.Form

#Region "変数定義"

    ''' <summary>
    ''' GPIB address taken from cmbGpAdr; Val yields 0 when the text is not a number.
    ''' </summary>
    Dim GpAdr As Short
    ''' <summary>
    ''' -1 while the form loads and 0 afterwards; cmbDtmf_SelectedIndexChanged returns early while
    ''' it is nonzero, so filling that combo sends no DTMF command.
    ''' </summary>
    Dim OrgFlg As Short
    ''' <summary>
    ''' Board-select byte parsed from the "FC" reply; bit N marks one nibble of port N \ 2 as
    ''' present.
    ''' </summary>
    Dim SELBD As Short
    ''' <summary>
    ''' Enable masks: row 0 is for the output labels and row 1 for the input labels, and the column
    ''' is the port index (PTiom \ 16). Bit N of a mask enables label N.
    ''' </summary>
    Dim PTNUM(2, 4) As Short

#End Region

    '------------------------------------------------------------------
    '           フォームロード
    '------------------------------------------------------------------
    Private Sub frmGpioMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        OrgFlg = -1
        ' Marks the device closed, so SetPortEnable and the timer leave the labels and the device
        ' alone during setup.
        CloseF = -1
        '
        SetComboBox()
        '
        cmdClose.Enabled = False
        cmdOpen.Enabled = True
        cmdClose.Enabled = False
        '
        AllDisenable()
        gRcv = ""
        ' Runs the close handler to put the form into its closed state; its error handler absorbs
        ' any failure from closing a device that was never opened.
        cmdClose_Click(cmdClose, New System.EventArgs())
        TimIOM.Interval = 100
        TimIOM.Enabled = False
        ' Checks the radio button that matches the saved PTiom (e.g. 32 → optPort(2)). This raises
        ' CheckedChanged, which recomputes PTiom from the index but leaves the labels untouched
        ' because CloseF is still -1.
        optPort(PTiom \ 16).Checked = True
        OrgFlg = 0
    End Sub
    '------------------------------------------------------------------
    '       フォーム  クローズ
    '------------------------------------------------------------------
    Private Sub frmGpioMain_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The position is stored before frmGpioMainSave runs. The device is closed only if it is
        ' still open (CloseF = 0).
        IoFrmTop = Me.Top
        IoFrmLeft = Me.Left
        frmGpioMainSave()
        If CloseF = 0 Then
            USB_Close()
        End If
    End Sub
    ''' <summary>
    ''' End terminates the whole application once this form has closed.
    ''' </summary>
    Private Sub frmGpioMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        End
    End Sub
    '------------------------------------------------------------------
    '       フォーム  リサイズ
    '------------------------------------------------------------------
    Private Sub frmGpioMain_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        If OrgFlg = 0 Then
        End If
    End Sub
    '------------------------------------------------------------------
    '
    '   サブルーチン  set  combo
    '
    '------------------------------------------------------------------
    Public Sub SetComboBox()
        Dim NewLine As String
        Dim N As Short

        For N = 1 To 15
            cmbGpAdr.Items.Add(CStr(N))
        Next N
        ' Index 2 selects address "3".
        cmbGpAdr.SelectedIndex = 2
        '
        cmbDtmf.Items.Add("nune")
        ' Item order matters, because cmbDtmf.SelectedIndex is passed straight to SetDTMF: " 1" is
        ' index 1, " 0" is index 10, " *" is 11, " #" is 12, and " A" to " D" are 13 to 16.
        cmbDtmf.Items.Add(" 1")
        cmbDtmf.Items.Add(" 2")
        cmbDtmf.Items.Add(" 3")
        cmbDtmf.Items.Add(" 4")
        cmbDtmf.Items.Add(" 5")
        cmbDtmf.Items.Add(" 6")
        cmbDtmf.Items.Add(" 7")
        cmbDtmf.Items.Add(" 8")
        cmbDtmf.Items.Add(" 9")
        cmbDtmf.Items.Add(" 0")
        cmbDtmf.Items.Add(" *")
        cmbDtmf.Items.Add(" #")
        cmbDtmf.Items.Add(" A")
        cmbDtmf.Items.Add(" B")
        cmbDtmf.Items.Add(" C")
        cmbDtmf.Items.Add(" D")
        cmbDtmf.SelectedIndex = 0
        '
        cmbPoleOnOf.Items.Add("1")
        ' The pole combos list "1" before "0", so they default to 1; the handlers use Val of the
        ' text, not the index.
        cmbPoleOnOf.Items.Add("0")
        cmbPoleOnOf.SelectedIndex = 0
        cmbBitOnOf.Items.Add("0")
        cmbBitOnOf.Items.Add("1")
        cmbBitOnOf.Items.Add("2")
        cmbBitOnOf.Items.Add("3")
        cmbBitOnOf.Items.Add("4")
        cmbBitOnOf.Items.Add("5")
        cmbBitOnOf.Items.Add("6")
        cmbBitOnOf.Items.Add("7")
        cmbBitOnOf.SelectedIndex = 0
        cmbPoleWidth.Items.Add("1")
        cmbPoleWidth.Items.Add("0")
        cmbPoleWidth.SelectedIndex = 0
        cmbBitWidth.Items.Add("0")
        cmbBitWidth.Items.Add("1")
        cmbBitWidth.Items.Add("2")
        cmbBitWidth.Items.Add("3")
        cmbBitWidth.Items.Add("4")
        cmbBitWidth.Items.Add("5")
        cmbBitWidth.Items.Add("6")
        cmbBitWidth.Items.Add("7")
        cmbBitWidth.SelectedIndex = 0
        cmbLpN.Items.Add("0")
        cmbLpN.Items.Add("1")
        cmbLpN.SelectedIndex = 0
        '
        NewLine = "Sample:  COUNTER(TR5822)  adr-02  'F1,G1,DL0,S0,S2'" & vbCr
        NewLine = NewLine & Space(13) & "DMM(R6441A)      adr-03  'F1,R5,PR1,M0,H0,S1'" & vbCr
        lblSample.Text = NewLine
        NewLine = "Master      " & vbCr & "Initialize(&G)"
        cmdGpInit.Text = NewLine
        lblSel.Text = "Select Board No."
        cmdOutClr.Text = "ALL Port CLS"

    End Sub
    '------------------------------------------------------------------
    '
    '   サブルーチン  all  disable
    '
    '------------------------------------------------------------------
    Public Sub AllDisenable()
        ' Disables the device-command buttons; AllEnable mirrors it, and the close and open
        ' handlers call the pair.
        cmdGpInit.Enabled = False
        cmdGpSnd.Enabled = False
        cmdGpRcv.Enabled = False
        cmdOscSet.Enabled = False
        cmdLevel.Enabled = False
        cmdDpChk.Enabled = False
        cmdBitOnOff.Enabled = False
        cmdGetWidth.Enabled = False
    End Sub
    '------------------------------------------------------------------
    '
    '   サブルーチン  all  enable
    '
    '------------------------------------------------------------------
    Public Sub AllEnable()
        cmdGpInit.Enabled = True
        cmdGpSnd.Enabled = True
        cmdGpRcv.Enabled = True
        cmdOscSet.Enabled = True
        cmdLevel.Enabled = True
        cmdDpChk.Enabled = True
        cmdBitOnOff.Enabled = True
        cmdGetWidth.Enabled = True
    End Sub
    '------------------------------------------------------------------
    '
    '   サブルーチン  set  enable port  no
    '
    '------------------------------------------------------------------
    Public Sub SetEnablePortNum()
        Dim N As Short
        Dim rc As Short

        ' Sends "FC" and takes the board byte from characters 4–5 of the reply in gRcv, read as
        ' hex.
        rc = UsbSndGetRep("FC", 0)
        ' SELBD is parsed even when rc is nonzero, but PTNUM only changes on success, so a failed
        ' query keeps the previous masks.
        SELBD = Val("&H" & Mid(gRcv, 4, 2))
        '
        If rc = 0 Then
            ' Clears both masks for ports 0–3; each column is written twice because N \ 2 repeats.
            For N = 0 To 7
                PTNUM(0, N \ 2) = 0
                PTNUM(1, N \ 2) = 0
            Next N
            '
            For N = 0 To 7
                ' An even bit sets the low nibble and an odd bit the high nibble of port N \ 2.
                ' For example, SELBD = &H05 (bits 0 and 2) gives mask &H0F for ports 0 and 1 and 0
                ' for ports 2 and 3, which enables labels 0–3 on those ports.
                If SELBD And 2 ^ N Then
                    If ((N + 1) Mod 2) Then
                        PTNUM(0, N \ 2) = PTNUM(0, N \ 2) Or &HF
                        PTNUM(1, N \ 2) = PTNUM(1, N \ 2) Or &HF
                    Else
                        PTNUM(0, N \ 2) = PTNUM(0, N \ 2) Or &HF0
                        PTNUM(1, N \ 2) = PTNUM(1, N \ 2) Or &HF0
                    End If
                End If
            Next N
        End If

    End Sub
    '------------------------------------------------------------------
    '
    '   サブルーチン  SetPortEnable
    '
    '------------------------------------------------------------------
    Private Sub SetPortEnable(ByRef Index As Short)
        Dim N As Short

        ' The port index becomes the high nibble of PTiom (0, 16, 32 or 48), which the timer and
        ' lblOut_MouseDown combine with the label row.
        PTiom = Index * 16

        ' Labels change only while the device is open; each of the eight output and input labels
        ' follows its bit in PTNUM for this port.
        If CloseF = 0 Then
            For N = 0 To 7
                If PTNUM(0, Index) And 2 ^ N Then
                    lblOut(N).Enabled = True
                Else
                    lblOut(N).Enabled = False
                End If
                If PTNUM(1, Index) And 2 ^ N Then
                    lblInp(N).Enabled = True
                Else
                    lblInp(N).Enabled = False
                End If
            Next N
        End If

        Call PlaySound(ClickSnd)

    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  select port
    '
    '------------------------------------------------------------------
    Private Sub optPort_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPort.CheckedChanged
        ' eventSender is an Object, so .Checked is resolved late-bound, which Option Strict Off
        ' permits. Only the button that becomes checked is acted on.
        If eventSender.Checked Then
            Dim Index As Short = optPort.GetIndex(eventSender)
            Call SetPortEnable(Index)
        End If
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  io   port  view
    '
    '------------------------------------------------------------------
    Private Sub TimIOM_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimIOM.Tick
        Static OutTbl(4) As Short
        Dim port As Short
        Dim rc As Short

        If CloseF = 0 Then
            ' Masks PTiom to bits 4 and 5 and sends it as two hex digits, e.g. PTiom = 32 gives
            ' "FB20".
            port = PTiom And (16 + 32)
            rc = UsbSndGetRep("FB" & VB.Right("0" & Hex(port), 2), 0)
            '
            If rc = 0 Then
                Call DisplayIOM(gRcv)
                ConFlg = -1
            Else
                ConFlg = 0
            End If
        End If

    End Sub
    '------------------------------------------------------------------
    '
    '   サブルーチン  Reform  I/O  Buffer
    '
    '------------------------------------------------------------------
    Public Sub ReformIOB(ByRef r As String, ByRef PT As Short)
        Dim N As Short
        Dim baseIdx, pos As Short

        ' The port digit comes from character 3 of the reply and is returned through PT. The eight
        ' output bytes (characters 6–21) go to OutTbl(PT*8) through OutTbl(PT*8+7); for example,
        ' PT = 2 fills OutTbl(16) to OutTbl(23).
        PT = Val("&H" & Mid(r, 3, 1))
        baseIdx = PT * 8
        pos = 0
        For N = 0 To 7
            OutTbl(baseIdx + N) = Val("&H" & Mid(r, 6 + pos, 2))
            pos = pos + 2
        Next
        '
        For N = 0 To 7
            BlkInTbl(N) = Val("&H" & Mid(r, 6 + pos, 2))
            pos = pos + 2
        Next

    End Sub
    '------------------------------------------------------------------
    '
    '   サブルーチン  Display  I/O  Buffer
    '
    '------------------------------------------------------------------
    Public Sub DisplayIOM(ByRef Recv As String)
        Dim r As String
        Dim N, M As Short
        Dim PT As Short

        Call ReformIOB(Recv, PT)
        ' Each label's text is overwritten in place by the Mid statement, two characters per bit
        ' with bit 0 leftmost, so the byte &H05 renders as " 1 0 1 0 0 0 0 0". The Mid statement
        ' never lengthens a string, so a label needs at least 16 characters for all eight bits to
        ' show.
        For N = 0 To 15 Step 2
            r = lblInp(N \ 2).Text
            For M = 0 To 15 Step 2
                If BlkInTbl(N \ 2) And 2 ^ (M \ 2) Then
                    Mid(r, M + 1, 2) = " 1"
                Else
                    Mid(r, M + 1, 2) = " 0"
                End If
            Next M
            lblInp(N \ 2).Text = r
        Next N
        ' Output row N reads the slot for the port named in the reply, OutTbl(PT*8 + row).
        For N = 0 To 15 Step 2
            r = lblOut(N \ 2).Text
            For M = 0 To 15 Step 2
                If OutTbl(PT * 8 + N \ 2) And 2 ^ (M \ 2) Then
                    Mid(r, M + 1, 2) = " 1"
                Else
                    Mid(r, M + 1, 2) = " 0"
                End If
            Next M
            lblOut(N \ 2).Text = r
        Next N

    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  Output  port  set
    '           &  select  port
    '
    '------------------------------------------------------------------
    Private Sub lblOut_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblOut.MouseDown
        ' The hit test works in twips, with 152-twip cells after a 7-twip left offset.
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim cellSize As Single
        Dim xHit, yHit As Short
        Dim posX, posY As Single
        Dim Index As Short = lblOut.GetIndex(eventSender)
        Dim strvalue As String

        Dim w, h, cw, ch As Single
        cellSize = 152
        posX = X - 7
        posY = Y

        ' w is the character offset of the clicked bit pair (column * 2). A click counts only if
        ' it lands at least 24 twips into a cell, in columns 0–7, and 24–144 twips down in the
        ' first row. Example: posX = 400 gives 400 \ 152 = 2, so w = 4 and cw = 96, which hits bit
        ' 2 (characters 5–6).
        w = (posX \ cellSize) * 2
        cw = posX Mod cellSize
        If 24 <= cw And cw <= 168 And w <= 14 Then
            xHit = -1
        End If

        h = posY \ cellSize
        ch = posY Mod cellSize

        If 24 <= ch And ch <= 120 + 24 And h = 0 Then
            yHit = -1
        End If
        ' xHit and yHit start at 0 and become -1 only on a hit, so the And is true only when both
        ' match.
        If xHit And yHit Then
            strvalue = lblOut(Index).Text
            ' Toggles the bit according to its displayed " 0"/" 1" pair. The address joins port
            ' and row: port 1 (PTiom 16) with label 3 gives &H13.
            If Mid(strvalue, (w + 1), 2) = " 0" Then
                BitOn(PTiom Or Index, w \ 2)
            Else
                BitOff(PTiom Or Index, w \ 2)
            End If
            Call PlaySound(ClickSnd)
        End If

    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  Output  port  clear
    '
    '------------------------------------------------------------------
    Private Sub cmdOutClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOutClr.Click
        Call AllOutCls()
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  usb_open
    '
    '------------------------------------------------------------------
    Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
        Dim N, M, L As Short

        Call USB_Open()
        cmdOpen.Enabled = False
        cmdClose.Enabled = True
        Call AllEnable()
        TimIOM.Enabled = True
        ' CloseF must be 0 before SetPortEnable runs, because that routine ignores the labels
        ' while CloseF is nonzero.
        CloseF = 0
        ' Labels 0–2, or 0–7 when a nonzero port is selected, are enabled first. SetPortEnable at
        ' the end then sets all eight from the mask read by SetEnablePortNum, so the final state
        ' follows PTNUM.
        If PTiom Then
            M = 7
        Else
            M = 2
        End If
        For N = 0 To M
            lblOut(N).Enabled = True
            lblInp(N).Enabled = True
        Next N
        Call SetEnablePortNum()

        cmdOutClr.Enabled = True
        L = PTiom \ 16
        Call SetPortEnable(L)
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  usb_close
    '
    '------------------------------------------------------------------
    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Dim N As Short
        ' Any error resumes at the next statement, so a failing USB_Close still lets the UI reset.
        On Error GoTo SUB_END
        '
        CloseF = -1
        USB_Close()
        cmdOpen.Enabled = True
        cmdClose.Enabled = False
        Call AllDisenable()
        TimIOM.Enabled = False
        ConFlg = 0
        ' lblConf is looked up by name in Me.Controls, and its colour is given as an OLE (BGR)
        ' value.
        Me.Controls("lblConf").BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        Me.Controls("lblConf").Text = spn & "Comm Off"
        '
        For N = 0 To 7
            lblOut(N).Enabled = False
            lblInp(N).Enabled = False
        Next N
        cmdOutClr.Enabled = False
        '
        Exit Sub
SUB_END:
        Resume Next
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine      Select   gp  address
    '
    '------------------------------------------------------------------
    Private Sub cmbGpAdr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbGpAdr.TextChanged
        GpAdr = Val(cmbGpAdr.Text)
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine   GpIb  Initial
    '
    '------------------------------------------------------------------
    Private Sub cmdGpInit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGpInit.Click
        Call InitGpib()
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine   GpIb  Send
    '
    '------------------------------------------------------------------
    Private Sub cmdGpSnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGpSnd.Click
        lblGpSt.Text = ""
        ' DoEvents lets the cleared status repaint before SendGpib runs; its result text is then
        ' taken from gRcv.
        Call System.Windows.Forms.Application.DoEvents()
        '
        GpAdr = Val(cmbGpAdr.Text)
        Call SendGpib(GpAdr, txtGpSnd.Text)
        lblGpSt.Text = gRcv
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  GpIb  RECV
    '
    '------------------------------------------------------------------
    Private Sub cmdGpRcv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGpRcv.Click
        txtGpRcv.Text = ""
        Call System.Windows.Forms.Application.DoEvents()
        '
        GpAdr = Val(cmbGpAdr.Text)
        ' Drops the first three characters of GetGpib's reply before showing it.
        txtGpRcv.Text = Mid(GetGpib(GpAdr), 4)
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  Dtmf  Set
    '
    '------------------------------------------------------------------
    Private Sub cmbDtmf_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbDtmf.SelectedIndexChanged
        If OrgFlg Then Exit Sub
        '
        Call SetDTMF(cmbDtmf.SelectedIndex)
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  Sing Wave  Set
    '
    '------------------------------------------------------------------
    Private Sub cmdOscSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOscSet.Click
        Dim FRQ As Integer

        ' Val returns 0 for non-numeric text; a value outside Integer range raises an overflow on
        ' assignment.
        FRQ = Val(txtFreq.Text)
        Call SetFreq(FRQ)
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  Sing Wave  LEVEL
    '
    '------------------------------------------------------------------
    Private Sub cmdLevel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLevel.Click
        Dim C1, C2 As Short

        ' Both levels are assigned to Short, so values beyond ±32767 raise an overflow.
        C1 = Val(txtLev(0).Text)
        C2 = Val(txtLev(1).Text)
        Call SetLevel(C1, C2)
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  Dial pulse  check
    '
    '------------------------------------------------------------------
    Private Sub cmdDpChk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDpChk.Click
        Dim Status As Short
        Dim DpNum As Short
        Dim LoopC, LoopMode As Short
        Dim LoopN, CycleTime As Single

        ' Polling is paused for the whole exchange and restarted at the end.
        TimIOM.Enabled = False
        lblStat.Text = ""
        lblDpNum.Text = ""
        lblRate.Text = ""
        lblPPS.Text = ""
        '
        LoopMode = Val(cmbLpN.Text)
        ' Loop mode is clamped to 0 or 1, so its single hex digit is "0" or "1".
        If LoopMode < 0 Or 1 < LoopMode Then LoopMode = 0
        LoopC = Val(txtDptime.Text)
        ' The count is sent as its last three hex digits: 100 → "64" → "0064" → "064", giving
        ' "KP0064". Counts of 4096 or more lose their high digits.
        SndCommand("KP" & VB.Right(Hex(LoopMode), 1) & VB.Right("00" & Hex(LoopC), 3))
        '
        Status = GetDpItems(DpNum, LoopN, CycleTime)
        lblStat.Text = Status
        lblDpNum.Text = DpNum
        lblRate.Text = VB6.Format(LoopN, "###.00")
        lblPPS.Text = VB6.Format(CycleTime, "###.00")
        TimIOM.Enabled = True
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  Bit on & Off  time set
    '
    '------------------------------------------------------------------
    Private Sub cmdBitOnOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOnOff.Click
        Dim PULPOL As Short
        Dim PULTIM As Integer
        Dim BITADR, BITN As Short
        Dim asndwk As String
        Dim Status As Short
        '
        TimIOM.Enabled = False
        PULPOL = Val(cmbPoleOnOf.Text)
        PULTIM = Val(txtBitTimeOnOf.Text)
        BITADR = Val("&H" & txtBitAdrOnOf.Text)
        BITN = Val(cmbBitOnOf.Text)
        '
        asndwk = "KW" & Hex(PULPOL) & VB.Right("0" & Hex(BITADR), 2) & Hex(BITN) & VB.Right("0000" & Hex(PULTIM), 5)
        SndCommand(asndwk)
        Status = UsbGetRep(5000)
        TimIOM.Enabled = True
    End Sub
    '------------------------------------------------------------------
    '
    '   Event routine  Get width
    '
    '------------------------------------------------------------------
    Private Sub cmdGetWidth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetWidth.Click
        Dim PULPOL As Short
        Dim PULTIM As Short
        Dim BITADR, BITN As Short
        Dim asndwk As String
        Dim rc As Short
        Dim Width As Single
        '
        TimIOM.Enabled = False
        lblStat2.Text = ""
        lblWidth.Text = ""
        PULPOL = Val(cmbPoleWidth.Text)
        ' PULTIM is Short here, so times over 32767 overflow, unlike the Integer used for KW.
        PULTIM = Val(txtWidTime.Text)
        BITADR = Val("&H" & txtBitAdrWidth.Text)
        BITN = Val(cmbBitWidth.Text)
        '
        asndwk = "KU0" & VB.Right("0" & Hex(BITADR), 2) & VB.Right(Hex(BITN), 1) & Hex(PULPOL) & VB.Right("00" & Hex(PULTIM), 3)
        SndCommand(asndwk)
        rc = GetPulseWidth(Width)
        lblStat2.Text = rc
        ' The raw width is divided by 10 and shown with one decimal, so 1234 becomes "123.4".
        Width = Width / 10
        lblWidth.Text = VB6.Format(Width, "####.0")
        TimIOM.Enabled = True
    End Sub
End Class
