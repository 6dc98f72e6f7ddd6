Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmGpioMain
    Inherits System.Windows.Forms.Form

#Region "変数定義"

    ''' <summary>
    ''' With Option Strict Off, wider values assigned to these Short fields narrow implicitly, and
    ''' anything outside -32768..32767 throws OverflowException at run time. All four start at 0.
    ''' </summary>
    Dim GpAdr As Short
    Dim OrgFlg As Short
    Dim SELBD As Short
    ''' <summary>
    ''' VB bounds are upper indices, so this holds 3 x 5 = 15 values, PTNUM(0..2, 0..4).
    ''' </summary>
    Dim PTNUM(2, 4) As Short

#End Region

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Every WithEvents field below is Nothing until InitializeComponent runs, so no control
        ' may be touched before this call.
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from a finalizer, where other managed objects may already
        ' be finalized, so the container is only disposed on an explicit Dispose.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths so the base form always releases its own window and handle, even
        ' when components is Nothing.
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because the class is Friend, these Public fields are still reachable only from within this
    ''' assembly.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents rebinds the Handles-clause handlers whenever the field is reassigned, so a
    ''' replacement control keeps its event wiring.
    ''' </summary>
    Public WithEvents txtWidTime As System.Windows.Forms.TextBox
    Public WithEvents cmbPoleWidth As System.Windows.Forms.ComboBox
    Public WithEvents txtBitAdrWidth As System.Windows.Forms.TextBox
    Public WithEvents cmbBitWidth As System.Windows.Forms.ComboBox
    Public WithEvents cmdGetWidth As System.Windows.Forms.Button
    Public WithEvents cmbLpN As System.Windows.Forms.ComboBox
    Public WithEvents cmdBitOnOff As System.Windows.Forms.Button
    Public WithEvents txtBitTimeOnOf As System.Windows.Forms.TextBox
    Public WithEvents cmbBitOnOf As System.Windows.Forms.ComboBox
    Public WithEvents txtBitAdrOnOf As System.Windows.Forms.TextBox
    Public WithEvents cmbPoleOnOf As System.Windows.Forms.ComboBox
    Public WithEvents cmdDpChk As System.Windows.Forms.Button
    Public WithEvents txtDptime As System.Windows.Forms.TextBox
    Public WithEvents cmdLevel As System.Windows.Forms.Button
    Public WithEvents cmbDtmf As System.Windows.Forms.ComboBox
    Public WithEvents _txtLev_1 As System.Windows.Forms.TextBox
    Public WithEvents cmdOscSet As System.Windows.Forms.Button
    Public WithEvents _txtLev_0 As System.Windows.Forms.TextBox
    Public WithEvents txtFreq As System.Windows.Forms.TextBox
    Public WithEvents cmbGpAdr As System.Windows.Forms.ComboBox

End Class
