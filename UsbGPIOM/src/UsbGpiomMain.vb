' Starts a GPIO monitor window. It takes the folder one level above the current directory as the
' base for its data folder, and loads the window position and two settings from an INI file in
' that folder. It then shows the form and loops forever, repainting a connection label from two
' shared flags. Settings are written back to the same file in the order they are read, and
' numbered WAV cues play from the data folder.
Option Strict Off
Option Explicit On

Module UsbGpiomMain

    Public ConFlg As Short
    Public CloseF As Short

    ''' <summary>
    ''' Fifteen spaces put in front of the status label text.
    ''' </summary>
    Public Const spn As String = "               "

    Public PTiom As Short   'Port Map & I/O  Open/Close
    Public ComMod As Short  '通信動作モード(bit0：XON/XOFF)
    Public IoFrmTop As Integer
    Public IoFrmLeft As Integer
    Public FrmWidth As Short
    Public FrmHeight As Short
    Public DirData As String

    Public Const OKsound As Short = 0
    Public Const NGsound As Short = 1
    Public Const ATNsound As Short = 2
    Public Const ATNsound2 As Short = 3

    Public Const BeepSnd As Short = 4
    Public Const ClickSnd As Short = 5      'Normal Click
    Public Const ClickSnd2 As Short = 6     '2p

    Sub Main()
        ' Set this first: frmGpioMainInit and PlaySound both build their paths from DirData.
        DirData = GetDirMain() & "\Dat\"

        FrmWidth = frmGpioMain.Width
        FrmHeight = frmGpioMain.Height

        Call frmGpioMainInit()
        frmGpioMain.Show()

        frmGpioMain.Top = IoFrmTop
        frmGpioMain.Left = IoFrmLeft

        Call PlaySound(ATNsound)

Cont:
        Application.DoEvents()
        ' Green "Comm  On" shows only when ConFlg is -1 and CloseF is 0; any other pair shows red
        ' "Comm Off". The loop has no exit of its own, so DoEvents is what keeps the form
        ' responsive.
        If ConFlg = -1 And CloseF = 0 Then
            frmGpioMain.Controls.Item("lblConf").BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
            frmGpioMain.Controls.Item("lblConf").Text() = spn & "Comm  On"
        Else
            frmGpioMain.Controls.Item("lblConf").BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            frmGpioMain.Controls.Item("lblConf").Text() = spn & "Comm Off"
        End If
        GoTo Cont
    End Sub

    Public Function GetDirMain() As String
        Dim TempDir, TopDir As String
        ' The parent path is found by stepping up with ChDir and then restoring the original
        ' directory.
        TempDir = CurDir()
        ChDir("..")
        TopDir = CurDir()
        ChDir(TempDir)
        Return (TopDir)
    End Function

    Public Sub frmGpioMainInit()
        Dim IOFd As Short
        Dim IniTop, IniLeft As Short
        On Error GoTo ErrIniOpen
        ' GetAttr raises an error when the file is missing, which jumps to ErrIniOpen before any
        ' open.
        Dim Attr As Short = GetAttr(DirData & "GpIoMon.ini")
        IOFd = FreeFile()
        FileOpen(IOFd, DirData & "GpIoMon.ini", OpenMode.Input)
        ' The four values are read in the same order that frmGpioMainSave writes them.
        Input(IOFd, IniTop)
        Input(IOFd, IniLeft)
        Input(IOFd, PTiom)
        Input(IOFd, ComMod)
        FileClose(IOFd)
        On Error GoTo 0
        ' Top and left are copied only after all four reads succeed; on error they keep their
        ' earlier values.
        IoFrmTop = IniTop
        IoFrmLeft = IniLeft

CloseIniFile:
        FileClose(IOFd)
        On Error GoTo 0
        Exit Sub
ErrIniOpen:
        Call MsgBoxSnd("Open Disp Data Error!")
        FileClose(IOFd)
        On Error GoTo 0
        Resume CloseIniFile
    End Sub

    Public Sub frmGpioMainSave()
        Dim SaveF As Short

        On Error GoTo SetINIMsend

        SaveF = FreeFile()
        FileOpen(SaveF, DirData & "GpIoMon.ini", OpenMode.Output)
        WriteLine(SaveF, IoFrmTop, IoFrmLeft, PTiom, ComMod)
        FileClose(SaveF)
SaveEnd:
        Exit Sub
SetINIMsend:
        PlaySound(ATNsound)
        MsgBox("Open for Output Error!")
        FileClose(SaveF)
        Resume SaveEnd
    End Sub

    Public Sub MsgBoxSnd(ByRef m As String)
        PlaySound(ATNsound)
        MsgBox(m)
    End Sub

    '***************************************
    '*サウンド・ファイル再生モジュール群   *
    '*番号との対応が問題秘                 *
    '*充分に排除すること                   *
    '***************************************
    Public Sub PlaySound(ByRef n As Short)
        Dim SndFileName As String = ""
        Select Case n
            Case OKsound
                SndFileName = "OKsound"
            Case NGsound
                SndFileName = "NGsound"
            Case ATNsound
                SndFileName = "ATNsound"
            Case ATNsound2
                SndFileName = "ATNsound2"
            Case BeepSnd
                SndFileName = "BeepSnd"
            Case ClickSnd
                SndFileName = "ClickSnd"
            Case ClickSnd2
                SndFileName = "ClickSnd2"
        End Select

        With frmGpioMain
            Dim Ret As Short
            If n <= ClickSnd2 Then
                ' The path is the data folder plus the case name plus .wav, so ATNsound plays
                ' ATNsound.wav from the data folder.
                Ret = sndPlaySound(DirData & SndFileName & ".wav", 1) '非同期でも再生休止後に次のサウンドを鳴

            End If
        End With
    End Sub

End Module
