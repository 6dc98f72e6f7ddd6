Option Strict Off
Option Explicit On
Partial Friend Class frmGpioMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a different control to one
    ''' of them moves the handlers to the new control. Setting one to Nothing leaves its handlers
    ''' unhooked.
    ''' </summary>
    Public WithEvents cmdGpInit As System.Windows.Forms.Button
    Public WithEvents cmdGpRcv As System.Windows.Forms.Button
    Public WithEvents cmdGpSnd As System.Windows.Forms.Button
    Public WithEvents txtGpRcv As System.Windows.Forms.TextBox
    Public WithEvents txtGpSnd As System.Windows.Forms.TextBox
    ''' <summary>
    ''' When these four buttons share a parent container, checking one unchecks the others, so at
    ''' most one port is selected at a time.
    ''' </summary>
    Public WithEvents _optPort_3 As System.Windows.Forms.RadioButton
    Public WithEvents _optPort_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optPort_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optPort_0 As System.Windows.Forms.RadioButton
    Public WithEvents cmdOutClr As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdOpen As System.Windows.Forms.Button
    ''' <summary>
    ''' This is the Windows Forms timer, so its Tick handler runs on the UI thread. The handler can
    ''' write to the labels directly without Invoke, but a slow device read inside it freezes the
    ''' window until it returns. A tick that comes due while the handler is still running is not run
    ''' in parallel.
    ''' </summary>
    Public WithEvents TimIOM As System.Windows.Forms.Timer
    Public WithEvents _Line2_3 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents lblStat2 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents lblWidth As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _Line2_1 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents _lblPt_6 As System.Windows.Forms.Label
    Public WithEvents _lblPt_5 As System.Windows.Forms.Label
    Public WithEvents _lblPt_4 As System.Windows.Forms.Label
    Public WithEvents _Line2_7 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents _Line2_6 As System.Windows.Forms.Label
    Public WithEvents lblPPS As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents lblRate As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents lblDpNum As System.Windows.Forms.Label
    Public WithEvents lblStat As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Line8 As System.Windows.Forms.Label
    Public WithEvents Line7 As System.Windows.Forms.Label
    Public WithEvents Line6 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblGpSt As System.Windows.Forms.Label
    Public WithEvents lblSample As System.Windows.Forms.Label
    Public WithEvents _Line2_4 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _Line2_2 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _Line2_0 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lblSel As System.Windows.Forms.Label
    Public WithEvents _lblION_3 As System.Windows.Forms.Label
    Public WithEvents _lblION_2 As System.Windows.Forms.Label
    Public WithEvents _lblION_1 As System.Windows.Forms.Label
    Public WithEvents _lblION_0 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_15 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_14 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_13 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_12 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_11 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_10 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_9 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_8 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_7 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_6 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_5 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_4 As System.Windows.Forms.Label

End Class
