Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmGpioMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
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
    Public WithEvents cmdGpInit As System.Windows.Forms.Button
    Public WithEvents cmdGpRcv As System.Windows.Forms.Button
    Public WithEvents cmdGpSnd As System.Windows.Forms.Button
    Public WithEvents txtGpRcv As System.Windows.Forms.TextBox
    Public WithEvents txtGpSnd As System.Windows.Forms.TextBox
    Public WithEvents _optPort_3 As System.Windows.Forms.RadioButton
    Public WithEvents _optPort_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optPort_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optPort_0 As System.Windows.Forms.RadioButton
    Public WithEvents cmdOutClr As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdOpen As System.Windows.Forms.Button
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
    Public WithEvents _lblPt_3 As System.Windows.Forms.Label
    Public WithEvents _LblOMsk_3 As System.Windows.Forms.Label
    Public WithEvents _LblOMsk_2 As System.Windows.Forms.Label
    Public WithEvents _LblOMsk_1 As System.Windows.Forms.Label
    Public WithEvents lblConf As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _lblInp_7 As System.Windows.Forms.Label
    Public WithEvents _lblInp_6 As System.Windows.Forms.Label
    Public WithEvents _lblInp_5 As System.Windows.Forms.Label
    Public WithEvents _lblInp_4 As System.Windows.Forms.Label
    Public WithEvents _lblInp_3 As System.Windows.Forms.Label
    Public WithEvents _lblInp_2 As System.Windows.Forms.Label
    Public WithEvents _lblInp_1 As System.Windows.Forms.Label
    Public WithEvents _lblInp_0 As System.Windows.Forms.Label
    Public WithEvents _LblOMsk_0 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_3 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_2 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_1 As System.Windows.Forms.Label
    Public WithEvents _lblOut_7 As System.Windows.Forms.Label
    Public WithEvents _lblOut_6 As System.Windows.Forms.Label
    Public WithEvents _lblOut_5 As System.Windows.Forms.Label
    Public WithEvents _lblOut_4 As System.Windows.Forms.Label
    Public WithEvents _lblOut_3 As System.Windows.Forms.Label
    Public WithEvents _lblOut_2 As System.Windows.Forms.Label
    Public WithEvents _lblOut_1 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_0 As System.Windows.Forms.Label
    Public WithEvents _lblOut_0 As System.Windows.Forms.Label
    Public WithEvents LblOMsk As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblION As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblInp As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOrder As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOut As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblPt As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents optPort As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents txtLev As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray

#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGpioMain))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.txtWidTime = New System.Windows.Forms.TextBox
		Me.cmbPoleWidth = New System.Windows.Forms.ComboBox
		Me.txtBitAdrWidth = New System.Windows.Forms.TextBox
		Me.cmbBitWidth = New System.Windows.Forms.ComboBox
		Me.cmdGetWidth = New System.Windows.Forms.Button
		Me.cmbLpN = New System.Windows.Forms.ComboBox
		Me.cmdBitOnOff = New System.Windows.Forms.Button
		Me.txtBitTimeOnOf = New System.Windows.Forms.TextBox
		Me.cmbBitOnOf = New System.Windows.Forms.ComboBox
		Me.txtBitAdrOnOf = New System.Windows.Forms.TextBox
		Me.cmbPoleOnOf = New System.Windows.Forms.ComboBox
		Me.cmdDpChk = New System.Windows.Forms.Button
		Me.txtDptime = New System.Windows.Forms.TextBox
		Me.cmdLevel = New System.Windows.Forms.Button
		Me.cmbDtmf = New System.Windows.Forms.ComboBox
		Me._txtLev_1 = New System.Windows.Forms.TextBox
		Me.cmdOscSet = New System.Windows.Forms.Button
		Me._txtLev_0 = New System.Windows.Forms.TextBox
		Me.txtFreq = New System.Windows.Forms.TextBox
		Me.cmbGpAdr = New System.Windows.Forms.ComboBox
		Me.cmdGpInit = New System.Windows.Forms.Button
		Me.cmdGpRcv = New System.Windows.Forms.Button
		Me.cmdGpSnd = New System.Windows.Forms.Button
		Me.txtGpRcv = New System.Windows.Forms.TextBox
		Me.txtGpSnd = New System.Windows.Forms.TextBox
		Me._optPort_3 = New System.Windows.Forms.RadioButton
		Me._optPort_2 = New System.Windows.Forms.RadioButton
		Me._optPort_1 = New System.Windows.Forms.RadioButton
		Me._optPort_0 = New System.Windows.Forms.RadioButton
		Me.cmdOutClr = New System.Windows.Forms.Button
		Me.cmdClose = New System.Windows.Forms.Button
		Me.cmdOpen = New System.Windows.Forms.Button
		Me.TimIOM = New System.Windows.Forms.Timer(Me.components)
		Me._Line2_3 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.lblStat2 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.lblWidth = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me._Line2_1 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me._lblPt_6 = New System.Windows.Forms.Label
		Me._lblPt_5 = New System.Windows.Forms.Label
		Me._lblPt_4 = New System.Windows.Forms.Label
		Me._Line2_7 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me._Line2_6 = New System.Windows.Forms.Label
		Me.lblPPS = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.lblRate = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.lblDpNum = New System.Windows.Forms.Label
		Me.lblStat = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Line8 = New System.Windows.Forms.Label
		Me.Line7 = New System.Windows.Forms.Label
		Me.Line6 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.lblGpSt = New System.Windows.Forms.Label
		Me.lblSample = New System.Windows.Forms.Label
		Me._Line2_4 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me._Line2_2 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me._Line2_0 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.lblSel = New System.Windows.Forms.Label
		Me._lblION_3 = New System.Windows.Forms.Label
		Me._lblION_2 = New System.Windows.Forms.Label
		Me._lblION_1 = New System.Windows.Forms.Label
		Me._lblION_0 = New System.Windows.Forms.Label
		Me._lblOrder_15 = New System.Windows.Forms.Label
		Me._lblOrder_14 = New System.Windows.Forms.Label
		Me._lblOrder_13 = New System.Windows.Forms.Label
		Me._lblOrder_12 = New System.Windows.Forms.Label
		Me._lblOrder_11 = New System.Windows.Forms.Label
		Me._lblOrder_10 = New System.Windows.Forms.Label
		Me._lblOrder_9 = New System.Windows.Forms.Label
		Me._lblOrder_8 = New System.Windows.Forms.Label
		Me._lblOrder_7 = New System.Windows.Forms.Label
		Me._lblOrder_6 = New System.Windows.Forms.Label
		Me._lblOrder_5 = New System.Windows.Forms.Label
		Me._lblOrder_4 = New System.Windows.Forms.Label
		Me._lblPt_3 = New System.Windows.Forms.Label
		Me._LblOMsk_3 = New System.Windows.Forms.Label
		Me._LblOMsk_2 = New System.Windows.Forms.Label
		Me._LblOMsk_1 = New System.Windows.Forms.Label
		Me.lblConf = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me._lblInp_7 = New System.Windows.Forms.Label
		Me._lblInp_6 = New System.Windows.Forms.Label
		Me._lblInp_5 = New System.Windows.Forms.Label
		Me._lblInp_4 = New System.Windows.Forms.Label
		Me._lblInp_3 = New System.Windows.Forms.Label
		Me._lblInp_2 = New System.Windows.Forms.Label
		Me._lblInp_1 = New System.Windows.Forms.Label
		Me._lblInp_0 = New System.Windows.Forms.Label
		Me._LblOMsk_0 = New System.Windows.Forms.Label
		Me._lblOrder_3 = New System.Windows.Forms.Label
		Me._lblOrder_2 = New System.Windows.Forms.Label
		Me._lblOrder_1 = New System.Windows.Forms.Label
		Me._lblOut_7 = New System.Windows.Forms.Label
		Me._lblOut_6 = New System.Windows.Forms.Label
		Me._lblOut_5 = New System.Windows.Forms.Label
		Me._lblOut_4 = New System.Windows.Forms.Label
		Me._lblOut_3 = New System.Windows.Forms.Label
		Me._lblOut_2 = New System.Windows.Forms.Label
		Me._lblOut_1 = New System.Windows.Forms.Label
		Me._lblOrder_0 = New System.Windows.Forms.Label
		Me._lblOut_0 = New System.Windows.Forms.Label
		Me.LblOMsk = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblION = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblInp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblOrder = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblOut = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPt = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.optPort = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.txtLev = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		CType(Me.LblOMsk, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblION, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblInp, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblOut, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optPort, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtLev, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'txtWidTime
		'
		Me.txtWidTime.AcceptsReturn = True
		Me.txtWidTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtWidTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWidTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWidTime.Location = New System.Drawing.Point(648, 64)
		Me.txtWidTime.MaxLength = 0
		Me.txtWidTime.Name = "txtWidTime"
		Me.txtWidTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWidTime.Size = New System.Drawing.Size(33, 19)
		Me.txtWidTime.TabIndex = 110
		Me.txtWidTime.Text = "500"
		'
		'cmbPoleWidth
		'
		Me.cmbPoleWidth.BackColor = System.Drawing.SystemColors.Window
		Me.cmbPoleWidth.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbPoleWidth.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbPoleWidth.Location = New System.Drawing.Point(704, 64)
		Me.cmbPoleWidth.Name = "cmbPoleWidth"
		Me.cmbPoleWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbPoleWidth.Size = New System.Drawing.Size(33, 20)
		Me.cmbPoleWidth.TabIndex = 105
		Me.cmbPoleWidth.Text = "0"
		'
		'txtBitAdrWidth
		'
		Me.txtBitAdrWidth.AcceptsReturn = True
		Me.txtBitAdrWidth.BackColor = System.Drawing.SystemColors.Window
		Me.txtBitAdrWidth.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBitAdrWidth.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBitAdrWidth.Location = New System.Drawing.Point(648, 104)
		Me.txtBitAdrWidth.MaxLength = 0
		Me.txtBitAdrWidth.Name = "txtBitAdrWidth"
		Me.txtBitAdrWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBitAdrWidth.Size = New System.Drawing.Size(33, 19)
		Me.txtBitAdrWidth.TabIndex = 104
		Me.txtBitAdrWidth.Text = "20"
		'
		'cmbBitWidth
		'
		Me.cmbBitWidth.BackColor = System.Drawing.SystemColors.Window
		Me.cmbBitWidth.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbBitWidth.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbBitWidth.Location = New System.Drawing.Point(704, 104)
		Me.cmbBitWidth.Name = "cmbBitWidth"
		Me.cmbBitWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbBitWidth.Size = New System.Drawing.Size(33, 20)
		Me.cmbBitWidth.TabIndex = 103
		Me.cmbBitWidth.Text = "0"
		'
		'cmdGetWidth
		'
		Me.cmdGetWidth.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetWidth.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetWidth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetWidth.Location = New System.Drawing.Point(648, 128)
		Me.cmdGetWidth.Name = "cmdGetWidth"
		Me.cmdGetWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetWidth.Size = New System.Drawing.Size(81, 25)
		Me.cmdGetWidth.TabIndex = 102
		Me.cmdGetWidth.Text = "Measure(&M)"
		Me.cmdGetWidth.UseVisualStyleBackColor = False
		'
		'cmbLpN
		'
		Me.cmbLpN.BackColor = System.Drawing.SystemColors.Window
		Me.cmbLpN.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbLpN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbLpN.Location = New System.Drawing.Point(576, 64)
		Me.cmbLpN.Name = "cmbLpN"
		Me.cmbLpN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbLpN.Size = New System.Drawing.Size(33, 20)
		Me.cmbLpN.TabIndex = 97
		Me.cmbLpN.Text = "1"
		'
		'cmdBitOnOff
		'
		Me.cmdBitOnOff.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBitOnOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBitOnOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBitOnOff.Location = New System.Drawing.Point(528, 320)
		Me.cmdBitOnOff.Name = "cmdBitOnOff"
		Me.cmdBitOnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBitOnOff.Size = New System.Drawing.Size(81, 25)
		Me.cmdBitOnOff.TabIndex = 96
		Me.cmdBitOnOff.Text = "Execute(&E)"
		Me.cmdBitOnOff.UseVisualStyleBackColor = False
		'
		'txtBitTimeOnOf
		'
		Me.txtBitTimeOnOf.AcceptsReturn = True
		Me.txtBitTimeOnOf.BackColor = System.Drawing.SystemColors.Window
		Me.txtBitTimeOnOf.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBitTimeOnOf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBitTimeOnOf.Location = New System.Drawing.Point(560, 256)
		Me.txtBitTimeOnOf.MaxLength = 0
		Me.txtBitTimeOnOf.Name = "txtBitTimeOnOf"
		Me.txtBitTimeOnOf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBitTimeOnOf.Size = New System.Drawing.Size(49, 19)
		Me.txtBitTimeOnOf.TabIndex = 95
		Me.txtBitTimeOnOf.Text = "6000"
		'
		'cmbBitOnOf
		'
		Me.cmbBitOnOf.BackColor = System.Drawing.SystemColors.Window
		Me.cmbBitOnOf.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbBitOnOf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbBitOnOf.Location = New System.Drawing.Point(576, 296)
		Me.cmbBitOnOf.Name = "cmbBitOnOf"
		Me.cmbBitOnOf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbBitOnOf.Size = New System.Drawing.Size(33, 20)
		Me.cmbBitOnOf.TabIndex = 94
		Me.cmbBitOnOf.Text = "0"
		'
		'txtBitAdrOnOf
		'
		Me.txtBitAdrOnOf.AcceptsReturn = True
		Me.txtBitAdrOnOf.BackColor = System.Drawing.SystemColors.Window
		Me.txtBitAdrOnOf.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBitAdrOnOf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBitAdrOnOf.Location = New System.Drawing.Point(528, 296)
		Me.txtBitAdrOnOf.MaxLength = 0
		Me.txtBitAdrOnOf.Name = "txtBitAdrOnOf"
		Me.txtBitAdrOnOf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBitAdrOnOf.Size = New System.Drawing.Size(33, 19)
		Me.txtBitAdrOnOf.TabIndex = 93
		Me.txtBitAdrOnOf.Text = "20"
		'
		'cmbPoleOnOf
		'
		Me.cmbPoleOnOf.BackColor = System.Drawing.SystemColors.Window
		Me.cmbPoleOnOf.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbPoleOnOf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbPoleOnOf.Location = New System.Drawing.Point(560, 232)
		Me.cmbPoleOnOf.Name = "cmbPoleOnOf"
		Me.cmbPoleOnOf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbPoleOnOf.Size = New System.Drawing.Size(33, 20)
		Me.cmbPoleOnOf.TabIndex = 89
		Me.cmbPoleOnOf.Text = "0"
		'
		'cmdDpChk
		'
		Me.cmdDpChk.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDpChk.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDpChk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDpChk.Location = New System.Drawing.Point(520, 88)
		Me.cmdDpChk.Name = "cmdDpChk"
		Me.cmdDpChk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDpChk.Size = New System.Drawing.Size(89, 25)
		Me.cmdDpChk.TabIndex = 77
		Me.cmdDpChk.Text = "Check(&C)"
		Me.cmdDpChk.UseVisualStyleBackColor = False
		'
		'txtDptime
		'
		Me.txtDptime.AcceptsReturn = True
		Me.txtDptime.BackColor = System.Drawing.SystemColors.Window
		Me.txtDptime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDptime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDptime.Location = New System.Drawing.Point(528, 64)
		Me.txtDptime.MaxLength = 0
		Me.txtDptime.Name = "txtDptime"
		Me.txtDptime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDptime.Size = New System.Drawing.Size(33, 19)
		Me.txtDptime.TabIndex = 75
		Me.txtDptime.Text = "300"
		'
		'cmdLevel
		'
		Me.cmdLevel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLevel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLevel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLevel.Location = New System.Drawing.Point(304, 176)
		Me.cmdLevel.Name = "cmdLevel"
		Me.cmdLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLevel.Size = New System.Drawing.Size(113, 19)
		Me.cmdLevel.TabIndex = 72
		Me.cmdLevel.Text = "Level Set(&A)"
		Me.cmdLevel.UseVisualStyleBackColor = False
		'
		'cmbDtmf
		'
		Me.cmbDtmf.BackColor = System.Drawing.SystemColors.Window
		Me.cmbDtmf.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbDtmf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDtmf.Location = New System.Drawing.Point(128, 176)
		Me.cmbDtmf.Name = "cmbDtmf"
		Me.cmbDtmf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbDtmf.Size = New System.Drawing.Size(49, 20)
		Me.cmbDtmf.TabIndex = 71
		Me.cmbDtmf.Text = "nune"
		'
		'_txtLev_1
		'
		Me._txtLev_1.AcceptsReturn = True
		Me._txtLev_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtLev_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLev_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLev.SetIndex(Me._txtLev_1, CType(1, Short))
		Me._txtLev_1.Location = New System.Drawing.Point(232, 176)
		Me._txtLev_1.MaxLength = 0
		Me._txtLev_1.Name = "_txtLev_1"
		Me._txtLev_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLev_1.Size = New System.Drawing.Size(41, 19)
		Me._txtLev_1.TabIndex = 68
		Me._txtLev_1.Text = "-64"
		'
		'cmdOscSet
		'
		Me.cmdOscSet.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOscSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOscSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOscSet.Location = New System.Drawing.Point(152, 152)
		Me.cmdOscSet.Name = "cmdOscSet"
		Me.cmdOscSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOscSet.Size = New System.Drawing.Size(73, 19)
		Me.cmdOscSet.TabIndex = 64
		Me.cmdOscSet.Text = "OSC Set(&A)"
		Me.cmdOscSet.UseVisualStyleBackColor = False
		'
		'_txtLev_0
		'
		Me._txtLev_0.AcceptsReturn = True
		Me._txtLev_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtLev_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLev_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLev.SetIndex(Me._txtLev_0, CType(0, Short))
		Me._txtLev_0.Location = New System.Drawing.Point(400, 152)
		Me._txtLev_0.MaxLength = 0
		Me._txtLev_0.Name = "_txtLev_0"
		Me._txtLev_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLev_0.Size = New System.Drawing.Size(41, 19)
		Me._txtLev_0.TabIndex = 61
		Me._txtLev_0.Text = "-20"
		'
		'txtFreq
		'
		Me.txtFreq.AcceptsReturn = True
		Me.txtFreq.BackColor = System.Drawing.SystemColors.Window
		Me.txtFreq.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFreq.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFreq.Location = New System.Drawing.Point(304, 152)
		Me.txtFreq.MaxLength = 0
		Me.txtFreq.Name = "txtFreq"
		Me.txtFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFreq.Size = New System.Drawing.Size(41, 19)
		Me.txtFreq.TabIndex = 60
		Me.txtFreq.Text = "1000"
		'
		'cmbGpAdr
		'
		Me.cmbGpAdr.BackColor = System.Drawing.SystemColors.Window
		Me.cmbGpAdr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbGpAdr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbGpAdr.Location = New System.Drawing.Point(128, 48)
		Me.cmbGpAdr.Name = "cmbGpAdr"
		Me.cmbGpAdr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbGpAdr.Size = New System.Drawing.Size(41, 20)
		Me.cmbGpAdr.TabIndex = 58
		Me.cmbGpAdr.Text = "16"
		'
		'cmdGpInit
		'
		Me.cmdGpInit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGpInit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGpInit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGpInit.Location = New System.Drawing.Point(16, 72)
		Me.cmdGpInit.Name = "cmdGpInit"
		Me.cmdGpInit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGpInit.Size = New System.Drawing.Size(73, 49)
		Me.cmdGpInit.TabIndex = 57
		Me.cmdGpInit.Text = "Initialize(&G)"
		Me.cmdGpInit.UseVisualStyleBackColor = False
		'
		'cmdGpRcv
		'
		Me.cmdGpRcv.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGpRcv.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGpRcv.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGpRcv.Location = New System.Drawing.Point(104, 104)
		Me.cmdGpRcv.Name = "cmdGpRcv"
		Me.cmdGpRcv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGpRcv.Size = New System.Drawing.Size(73, 19)
		Me.cmdGpRcv.TabIndex = 56
		Me.cmdGpRcv.Text = "RECEIVE(&I)"
		Me.cmdGpRcv.UseVisualStyleBackColor = False
		'
		'cmdGpSnd
		'
		Me.cmdGpSnd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGpSnd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGpSnd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGpSnd.Location = New System.Drawing.Point(104, 80)
		Me.cmdGpSnd.Name = "cmdGpSnd"
		Me.cmdGpSnd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGpSnd.Size = New System.Drawing.Size(73, 19)
		Me.cmdGpSnd.TabIndex = 55
		Me.cmdGpSnd.Text = "SEND(&H)"
		Me.cmdGpSnd.UseVisualStyleBackColor = False
		'
		'txtGpRcv
		'
		Me.txtGpRcv.AcceptsReturn = True
		Me.txtGpRcv.BackColor = System.Drawing.SystemColors.Window
		Me.txtGpRcv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGpRcv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGpRcv.Location = New System.Drawing.Point(192, 104)
		Me.txtGpRcv.MaxLength = 0
		Me.txtGpRcv.Name = "txtGpRcv"
		Me.txtGpRcv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpRcv.Size = New System.Drawing.Size(297, 19)
		Me.txtGpRcv.TabIndex = 54
		'
		'txtGpSnd
		'
		Me.txtGpSnd.AcceptsReturn = True
		Me.txtGpSnd.BackColor = System.Drawing.SystemColors.Window
		Me.txtGpSnd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGpSnd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGpSnd.Location = New System.Drawing.Point(248, 80)
		Me.txtGpSnd.MaxLength = 0
		Me.txtGpSnd.Name = "txtGpSnd"
		Me.txtGpSnd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpSnd.Size = New System.Drawing.Size(241, 19)
		Me.txtGpSnd.TabIndex = 53
		Me.txtGpSnd.Text = "F1,R5,PR1,M0,H0,S1"
		'
		'_optPort_3
		'
		Me._optPort_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._optPort_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optPort_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPort.SetIndex(Me._optPort_3, CType(3, Short))
		Me._optPort_3.Location = New System.Drawing.Point(256, 320)
		Me._optPort_3.Name = "_optPort_3"
		Me._optPort_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optPort_3.Size = New System.Drawing.Size(17, 17)
		Me._optPort_3.TabIndex = 33
		Me._optPort_3.TabStop = True
		Me._optPort_3.UseVisualStyleBackColor = False
		'
		'_optPort_2
		'
		Me._optPort_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._optPort_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optPort_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPort.SetIndex(Me._optPort_2, CType(2, Short))
		Me._optPort_2.Location = New System.Drawing.Point(216, 320)
		Me._optPort_2.Name = "_optPort_2"
		Me._optPort_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optPort_2.Size = New System.Drawing.Size(17, 17)
		Me._optPort_2.TabIndex = 32
		Me._optPort_2.TabStop = True
		Me._optPort_2.UseVisualStyleBackColor = False
		'
		'_optPort_1
		'
		Me._optPort_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._optPort_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optPort_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPort.SetIndex(Me._optPort_1, CType(1, Short))
		Me._optPort_1.Location = New System.Drawing.Point(184, 320)
		Me._optPort_1.Name = "_optPort_1"
		Me._optPort_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optPort_1.Size = New System.Drawing.Size(17, 17)
		Me._optPort_1.TabIndex = 31
		Me._optPort_1.TabStop = True
		Me._optPort_1.UseVisualStyleBackColor = False
		'
		'_optPort_0
		'
		Me._optPort_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._optPort_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._optPort_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPort.SetIndex(Me._optPort_0, CType(0, Short))
		Me._optPort_0.Location = New System.Drawing.Point(152, 320)
		Me._optPort_0.Name = "_optPort_0"
		Me._optPort_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optPort_0.Size = New System.Drawing.Size(17, 17)
		Me._optPort_0.TabIndex = 30
		Me._optPort_0.TabStop = True
		Me._optPort_0.UseVisualStyleBackColor = False
		'
		'cmdOutClr
		'
		Me.cmdOutClr.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOutClr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOutClr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOutClr.Location = New System.Drawing.Point(296, 312)
		Me.cmdOutClr.Name = "cmdOutClr"
		Me.cmdOutClr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOutClr.Size = New System.Drawing.Size(81, 33)
		Me.cmdOutClr.TabIndex = 25
		Me.cmdOutClr.Text = "All Out Clr"
		Me.cmdOutClr.UseVisualStyleBackColor = False
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Location = New System.Drawing.Point(400, 8)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(65, 25)
		Me.cmdClose.TabIndex = 22
		Me.cmdClose.Text = "Close(&C)"
		Me.cmdClose.UseVisualStyleBackColor = False
		'
		'cmdOpen
		'
		Me.cmdOpen.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOpen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOpen.Location = New System.Drawing.Point(320, 8)
		Me.cmdOpen.Name = "cmdOpen"
		Me.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOpen.Size = New System.Drawing.Size(57, 25)
		Me.cmdOpen.TabIndex = 0
		Me.cmdOpen.Text = "Open(&O)"
		Me.cmdOpen.UseVisualStyleBackColor = False
		'
		'TimIOM
		'
		Me.TimIOM.Enabled = True
		'
		'_Line2_3
		'
		Me._Line2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Line2.SetIndex(Me._Line2_3, CType(3, Short))
		Me._Line2_3.Location = New System.Drawing.Point(640, 200)
		Me._Line2_3.Name = "_Line2_3"
		Me._Line2_3.Size = New System.Drawing.Size(104, 1)
		Me._Line2_3.TabIndex = 111
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(640, 160)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(49, 17)
		Me.Label33.TabIndex = 116
		Me.Label33.Text = "Status"
		'
		'lblStat2
		'
		Me.lblStat2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.lblStat2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblStat2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStat2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStat2.Location = New System.Drawing.Point(656, 176)
		Me.lblStat2.Name = "lblStat2"
		Me.lblStat2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStat2.Size = New System.Drawing.Size(17, 17)
		Me.lblStat2.TabIndex = 115
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(688, 160)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(41, 17)
		Me.Label31.TabIndex = 114
		Me.Label31.Text = "Width"
		'
		'lblWidth
		'
		Me.lblWidth.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.lblWidth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblWidth.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWidth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWidth.Location = New System.Drawing.Point(680, 176)
		Me.lblWidth.Name = "lblWidth"
		Me.lblWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWidth.Size = New System.Drawing.Size(49, 17)
		Me.lblWidth.TabIndex = 113
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(736, 176)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(25, 17)
		Me.Label28.TabIndex = 112
		Me.Label28.Text = "ms"
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.Location = New System.Drawing.Point(640, 40)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(58, 25)
		Me.Label25.TabIndex = 111
		Me.Label25.Text = "Time Out  x10ms"
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(640, 16)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(113, 17)
		Me.Label27.TabIndex = 109
		Me.Label27.Text = "Get Pulse Width"
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(704, 40)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(33, 17)
		Me.Label26.TabIndex = 108
		Me.Label26.Text = "Pole"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(656, 88)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(25, 17)
		Me.Label11.TabIndex = 107
		Me.Label11.Text = "Port"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(704, 88)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(25, 17)
		Me.Label4.TabIndex = 106
		Me.Label4.Text = " Bit"
		'
		'_Line2_1
		'
		Me._Line2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Line2.SetIndex(Me._Line2_1, CType(1, Short))
		Me._Line2_1.Location = New System.Drawing.Point(624, 24)
		Me._Line2_1.Name = "_Line2_1"
		Me._Line2_1.Size = New System.Drawing.Size(1, 320)
		Me._Line2_1.TabIndex = 117
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(144, 8)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(145, 19)
		Me.Label29.TabIndex = 101
		Me.Label29.Text = "RENTANIX USBGP-I/O (H8)"
		'
		'_lblPt_6
		'
		Me._lblPt_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblPt_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPt_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblPt_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPt.SetIndex(Me._lblPt_6, CType(6, Short))
		Me._lblPt_6.Location = New System.Drawing.Point(152, 304)
		Me._lblPt_6.Name = "_lblPt_6"
		Me._lblPt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPt_6.Size = New System.Drawing.Size(26, 17)
		Me._lblPt_6.TabIndex = 100
		Me._lblPt_6.Text = "00"
		'
		'_lblPt_5
		'
		Me._lblPt_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblPt_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPt_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblPt_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPt.SetIndex(Me._lblPt_5, CType(5, Short))
		Me._lblPt_5.Location = New System.Drawing.Point(184, 304)
		Me._lblPt_5.Name = "_lblPt_5"
		Me._lblPt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPt_5.Size = New System.Drawing.Size(26, 17)
		Me._lblPt_5.TabIndex = 99
		Me._lblPt_5.Text = "10"
		'
		'_lblPt_4
		'
		Me._lblPt_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblPt_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPt_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblPt_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPt.SetIndex(Me._lblPt_4, CType(4, Short))
		Me._lblPt_4.Location = New System.Drawing.Point(216, 304)
		Me._lblPt_4.Name = "_lblPt_4"
		Me._lblPt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPt_4.Size = New System.Drawing.Size(32, 17)
		Me._lblPt_4.TabIndex = 98
		Me._lblPt_4.Text = "20"
		'
		'_Line2_7
		'
		Me._Line2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Line2.SetIndex(Me._Line2_7, CType(7, Short))
		Me._Line2_7.Location = New System.Drawing.Point(504, 24)
		Me._Line2_7.Name = "_Line2_7"
		Me._Line2_7.Size = New System.Drawing.Size(1, 320)
		Me._Line2_7.TabIndex = 118
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(576, 280)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(25, 17)
		Me.Label24.TabIndex = 92
		Me.Label24.Text = " Bit"
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(528, 280)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(33, 17)
		Me.Label23.TabIndex = 91
		Me.Label23.Text = "Port"
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(520, 256)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(50, 33)
		Me.Label22.TabIndex = 90
		Me.Label22.Text = "Time  x0.1ms"
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(520, 232)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(33, 17)
		Me.Label21.TabIndex = 88
		Me.Label21.Text = "Pole"
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(520, 208)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(81, 17)
		Me.Label18.TabIndex = 87
		Me.Label18.Text = "Bit On/Off"
		'
		'_Line2_6
		'
		Me._Line2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Line2.SetIndex(Me._Line2_6, CType(6, Short))
		Me._Line2_6.Location = New System.Drawing.Point(512, 200)
		Me._Line2_6.Name = "_Line2_6"
		Me._Line2_6.Size = New System.Drawing.Size(96, 1)
		Me._Line2_6.TabIndex = 119
		'
		'lblPPS
		'
		Me.lblPPS.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.lblPPS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblPPS.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPPS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPPS.Location = New System.Drawing.Point(560, 168)
		Me.lblPPS.Name = "lblPPS"
		Me.lblPPS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPPS.Size = New System.Drawing.Size(33, 17)
		Me.lblPPS.TabIndex = 86
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(592, 168)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(33, 17)
		Me.Label20.TabIndex = 85
		Me.Label20.Text = " PPS"
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(600, 136)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(25, 17)
		Me.Label19.TabIndex = 84
		Me.Label19.Text = "%"
		'
		'lblRate
		'
		Me.lblRate.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.lblRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblRate.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRate.Location = New System.Drawing.Point(560, 136)
		Me.lblRate.Name = "lblRate"
		Me.lblRate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRate.Size = New System.Drawing.Size(33, 17)
		Me.lblRate.TabIndex = 83
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(560, 120)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(65, 17)
		Me.Label17.TabIndex = 82
		Me.Label17.Text = "BreakRate"
		'
		'lblDpNum
		'
		Me.lblDpNum.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.lblDpNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblDpNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDpNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDpNum.Location = New System.Drawing.Point(536, 168)
		Me.lblDpNum.Name = "lblDpNum"
		Me.lblDpNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDpNum.Size = New System.Drawing.Size(17, 17)
		Me.lblDpNum.TabIndex = 81
		'
		'lblStat
		'
		Me.lblStat.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.lblStat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblStat.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStat.Location = New System.Drawing.Point(536, 136)
		Me.lblStat.Name = "lblStat"
		Me.lblStat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStat.Size = New System.Drawing.Size(17, 17)
		Me.lblStat.TabIndex = 80
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(512, 160)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(41, 33)
		Me.Label16.TabIndex = 79
		Me.Label16.Text = "DP  num"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(520, 120)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(49, 17)
		Me.Label15.TabIndex = 78
		Me.Label15.Text = "Status"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(576, 40)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(49, 25)
		Me.Label14.TabIndex = 76
		Me.Label14.Text = "Loop  Number"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(520, 40)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(73, 25)
		Me.Label13.TabIndex = 74
		Me.Label13.Text = "Time Out  x10ms"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(520, 16)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(81, 17)
		Me.Label10.TabIndex = 73
		Me.Label10.Text = "DP Check"
		'
		'Line8
		'
		Me.Line8.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line8.Location = New System.Drawing.Point(424, 184)
		Me.Line8.Name = "Line8"
		Me.Line8.Size = New System.Drawing.Size(8, 1)
		Me.Line8.TabIndex = 120
		'
		'Line7
		'
		Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line7.Location = New System.Drawing.Point(432, 176)
		Me.Line7.Name = "Line7"
		Me.Line7.Size = New System.Drawing.Size(1, 8)
		Me.Line7.TabIndex = 121
		'
		'Line6
		'
		Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line6.Location = New System.Drawing.Point(280, 184)
		Me.Line6.Name = "Line6"
		Me.Line6.Size = New System.Drawing.Size(16, 1)
		Me.Line6.TabIndex = 122
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(448, 152)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(58, 41)
		Me.Label12.TabIndex = 70
		Me.Label12.Text = "Do Mute less than -63."
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(88, 176)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(49, 17)
		Me.Label9.TabIndex = 69
		Me.Label9.Text = "DTMF"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(184, 177)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(57, 17)
		Me.Label8.TabIndex = 67
		Me.Label8.Text = "-> Level"
		'
		'lblGpSt
		'
		Me.lblGpSt.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.lblGpSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblGpSt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGpSt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGpSt.Location = New System.Drawing.Point(192, 80)
		Me.lblGpSt.Name = "lblGpSt"
		Me.lblGpSt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpSt.Size = New System.Drawing.Size(41, 17)
		Me.lblGpSt.TabIndex = 66
		'
		'lblSample
		'
		Me.lblSample.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lblSample.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSample.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSample.Location = New System.Drawing.Point(184, 48)
		Me.lblSample.Name = "lblSample"
		Me.lblSample.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSample.Size = New System.Drawing.Size(305, 25)
		Me.lblSample.TabIndex = 65
		Me.lblSample.Text = "Sample:"
		'
		'_Line2_4
		'
		Me._Line2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Line2.SetIndex(Me._Line2_4, CType(4, Short))
		Me._Line2_4.Location = New System.Drawing.Point(16, 200)
		Me._Line2_4.Name = "_Line2_4"
		Me._Line2_4.Size = New System.Drawing.Size(472, 1)
		Me._Line2_4.TabIndex = 123
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(352, 153)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(57, 17)
		Me.Label7.TabIndex = 63
		Me.Label7.Text = "-> Level"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(240, 152)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(49, 17)
		Me.Label6.TabIndex = 62
		Me.Label6.Text = "Frquency"
		'
		'_Line2_2
		'
		Me._Line2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Line2.SetIndex(Me._Line2_2, CType(2, Short))
		Me._Line2_2.Location = New System.Drawing.Point(16, 136)
		Me._Line2_2.Name = "_Line2_2"
		Me._Line2_2.Size = New System.Drawing.Size(472, 1)
		Me._Line2_2.TabIndex = 124
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(81, 48)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(41, 17)
		Me.Label5.TabIndex = 59
		Me.Label5.Text = "Addr"
		'
		'_Line2_0
		'
		Me._Line2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Line2.SetIndex(Me._Line2_0, CType(0, Short))
		Me._Line2_0.Location = New System.Drawing.Point(16, 40)
		Me._Line2_0.Name = "_Line2_0"
		Me._Line2_0.Size = New System.Drawing.Size(472, 1)
		Me._Line2_0.TabIndex = 125
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(24, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(105, 25)
		Me.Label2.TabIndex = 52
		Me.Label2.Text = "Target USB ："
		'
		'lblSel
		'
		Me.lblSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lblSel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSel.Location = New System.Drawing.Point(24, 320)
		Me.lblSel.Name = "lblSel"
		Me.lblSel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSel.Size = New System.Drawing.Size(137, 25)
		Me.lblSel.TabIndex = 51
		Me.lblSel.Text = "Select Board No."
		'
		'_lblION_3
		'
		Me._lblION_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblION_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblION_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblION_3.ForeColor = System.Drawing.Color.Blue
		Me.lblION.SetIndex(Me._lblION_3, CType(3, Short))
		Me._lblION_3.Location = New System.Drawing.Point(384, 208)
		Me._lblION_3.Name = "_lblION_3"
		Me._lblION_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblION_3.Size = New System.Drawing.Size(25, 17)
		Me._lblION_3.TabIndex = 50
		Me._lblION_3.Text = "I N"
		'
		'_lblION_2
		'
		Me._lblION_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblION_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblION_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblION_2.ForeColor = System.Drawing.Color.Blue
		Me.lblION.SetIndex(Me._lblION_2, CType(2, Short))
		Me._lblION_2.Location = New System.Drawing.Point(264, 208)
		Me._lblION_2.Name = "_lblION_2"
		Me._lblION_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblION_2.Size = New System.Drawing.Size(25, 17)
		Me._lblION_2.TabIndex = 49
		Me._lblION_2.Text = "I N"
		'
		'_lblION_1
		'
		Me._lblION_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblION_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblION_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblION_1.ForeColor = System.Drawing.Color.Red
		Me.lblION.SetIndex(Me._lblION_1, CType(1, Short))
		Me._lblION_1.Location = New System.Drawing.Point(128, 208)
		Me._lblION_1.Name = "_lblION_1"
		Me._lblION_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblION_1.Size = New System.Drawing.Size(33, 17)
		Me._lblION_1.TabIndex = 48
		Me._lblION_1.Text = "OUT"
		'
		'_lblION_0
		'
		Me._lblION_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblION_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblION_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblION_0.ForeColor = System.Drawing.Color.Red
		Me.lblION.SetIndex(Me._lblION_0, CType(0, Short))
		Me._lblION_0.Location = New System.Drawing.Point(8, 208)
		Me._lblION_0.Name = "_lblION_0"
		Me._lblION_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblION_0.Size = New System.Drawing.Size(36, 17)
		Me._lblION_0.TabIndex = 47
		Me._lblION_0.Text = "OUT"
		'
		'_lblOrder_15
		'
		Me._lblOrder_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_15.ForeColor = System.Drawing.Color.Blue
		Me.lblOrder.SetIndex(Me._lblOrder_15, CType(15, Short))
		Me._lblOrder_15.Location = New System.Drawing.Point(392, 224)
		Me._lblOrder_15.Name = "_lblOrder_15"
		Me._lblOrder_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_15.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_15.TabIndex = 46
		Me._lblOrder_15.Text = "4"
		'
		'_lblOrder_14
		'
		Me._lblOrder_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_14.ForeColor = System.Drawing.Color.Blue
		Me.lblOrder.SetIndex(Me._lblOrder_14, CType(14, Short))
		Me._lblOrder_14.Location = New System.Drawing.Point(392, 240)
		Me._lblOrder_14.Name = "_lblOrder_14"
		Me._lblOrder_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_14.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_14.TabIndex = 45
		Me._lblOrder_14.Text = "5"
		'
		'_lblOrder_13
		'
		Me._lblOrder_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_13.ForeColor = System.Drawing.Color.Blue
		Me.lblOrder.SetIndex(Me._lblOrder_13, CType(13, Short))
		Me._lblOrder_13.Location = New System.Drawing.Point(392, 256)
		Me._lblOrder_13.Name = "_lblOrder_13"
		Me._lblOrder_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_13.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_13.TabIndex = 44
		Me._lblOrder_13.Text = "6"
		'
		'_lblOrder_12
		'
		Me._lblOrder_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_12.ForeColor = System.Drawing.Color.Blue
		Me.lblOrder.SetIndex(Me._lblOrder_12, CType(12, Short))
		Me._lblOrder_12.Location = New System.Drawing.Point(392, 272)
		Me._lblOrder_12.Name = "_lblOrder_12"
		Me._lblOrder_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_12.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_12.TabIndex = 43
		Me._lblOrder_12.Text = "7"
		'
		'_lblOrder_11
		'
		Me._lblOrder_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_11.ForeColor = System.Drawing.Color.Blue
		Me.lblOrder.SetIndex(Me._lblOrder_11, CType(11, Short))
		Me._lblOrder_11.Location = New System.Drawing.Point(272, 224)
		Me._lblOrder_11.Name = "_lblOrder_11"
		Me._lblOrder_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_11.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_11.TabIndex = 42
		Me._lblOrder_11.Text = "0"
		'
		'_lblOrder_10
		'
		Me._lblOrder_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_10.ForeColor = System.Drawing.Color.Blue
		Me.lblOrder.SetIndex(Me._lblOrder_10, CType(10, Short))
		Me._lblOrder_10.Location = New System.Drawing.Point(272, 240)
		Me._lblOrder_10.Name = "_lblOrder_10"
		Me._lblOrder_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_10.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_10.TabIndex = 41
		Me._lblOrder_10.Text = "1"
		'
		'_lblOrder_9
		'
		Me._lblOrder_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_9.ForeColor = System.Drawing.Color.Blue
		Me.lblOrder.SetIndex(Me._lblOrder_9, CType(9, Short))
		Me._lblOrder_9.Location = New System.Drawing.Point(272, 256)
		Me._lblOrder_9.Name = "_lblOrder_9"
		Me._lblOrder_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_9.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_9.TabIndex = 40
		Me._lblOrder_9.Text = "2"
		'
		'_lblOrder_8
		'
		Me._lblOrder_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_8.ForeColor = System.Drawing.Color.Blue
		Me.lblOrder.SetIndex(Me._lblOrder_8, CType(8, Short))
		Me._lblOrder_8.Location = New System.Drawing.Point(272, 272)
		Me._lblOrder_8.Name = "_lblOrder_8"
		Me._lblOrder_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_8.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_8.TabIndex = 39
		Me._lblOrder_8.Text = "3"
		'
		'_lblOrder_7
		'
		Me._lblOrder_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblOrder.SetIndex(Me._lblOrder_7, CType(7, Short))
		Me._lblOrder_7.Location = New System.Drawing.Point(144, 224)
		Me._lblOrder_7.Name = "_lblOrder_7"
		Me._lblOrder_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_7.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_7.TabIndex = 38
		Me._lblOrder_7.Text = "4"
		'
		'_lblOrder_6
		'
		Me._lblOrder_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblOrder.SetIndex(Me._lblOrder_6, CType(6, Short))
		Me._lblOrder_6.Location = New System.Drawing.Point(144, 240)
		Me._lblOrder_6.Name = "_lblOrder_6"
		Me._lblOrder_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_6.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_6.TabIndex = 37
		Me._lblOrder_6.Text = "5"
		'
		'_lblOrder_5
		'
		Me._lblOrder_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblOrder.SetIndex(Me._lblOrder_5, CType(5, Short))
		Me._lblOrder_5.Location = New System.Drawing.Point(144, 256)
		Me._lblOrder_5.Name = "_lblOrder_5"
		Me._lblOrder_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_5.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_5.TabIndex = 36
		Me._lblOrder_5.Text = "6"
		'
		'_lblOrder_4
		'
		Me._lblOrder_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblOrder.SetIndex(Me._lblOrder_4, CType(4, Short))
		Me._lblOrder_4.Location = New System.Drawing.Point(144, 272)
		Me._lblOrder_4.Name = "_lblOrder_4"
		Me._lblOrder_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_4.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_4.TabIndex = 35
		Me._lblOrder_4.Text = "7"
		'
		'_lblPt_3
		'
		Me._lblPt_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblPt_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPt_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblPt_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPt.SetIndex(Me._lblPt_3, CType(3, Short))
		Me._lblPt_3.Location = New System.Drawing.Point(256, 304)
		Me._lblPt_3.Name = "_lblPt_3"
		Me._lblPt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPt_3.Size = New System.Drawing.Size(25, 17)
		Me._lblPt_3.TabIndex = 34
		Me._lblPt_3.Text = "30"
		'
		'_LblOMsk_3
		'
		Me._LblOMsk_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._LblOMsk_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._LblOMsk_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LblOMsk_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblOMsk.SetIndex(Me._LblOMsk_3, CType(3, Short))
		Me._LblOMsk_3.Location = New System.Drawing.Point(399, 208)
		Me._LblOMsk_3.Name = "_LblOMsk_3"
		Me._LblOMsk_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LblOMsk_3.Size = New System.Drawing.Size(97, 17)
		Me._LblOMsk_3.TabIndex = 29
		Me._LblOMsk_3.Text = "    0 1 2 3 4 5 6 7"
		'
		'_LblOMsk_2
		'
		Me._LblOMsk_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._LblOMsk_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LblOMsk_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LblOMsk_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblOMsk.SetIndex(Me._LblOMsk_2, CType(2, Short))
		Me._LblOMsk_2.Location = New System.Drawing.Point(279, 208)
		Me._LblOMsk_2.Name = "_LblOMsk_2"
		Me._LblOMsk_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LblOMsk_2.Size = New System.Drawing.Size(97, 17)
		Me._LblOMsk_2.TabIndex = 28
		Me._LblOMsk_2.Text = "    0 1 2 3 4 5 6 7"
		'
		'_LblOMsk_1
		'
		Me._LblOMsk_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._LblOMsk_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LblOMsk_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LblOMsk_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblOMsk.SetIndex(Me._LblOMsk_1, CType(1, Short))
		Me._LblOMsk_1.Location = New System.Drawing.Point(151, 208)
		Me._LblOMsk_1.Name = "_LblOMsk_1"
		Me._LblOMsk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LblOMsk_1.Size = New System.Drawing.Size(97, 17)
		Me._LblOMsk_1.TabIndex = 27
		Me._LblOMsk_1.Text = "    0 1 2 3 4 5 6 7"
		'
		'lblConf
		'
		Me.lblConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblConf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblConf.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblConf.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblConf.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConf.Location = New System.Drawing.Point(400, 300)
		Me.lblConf.Name = "lblConf"
		Me.lblConf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblConf.Size = New System.Drawing.Size(89, 49)
		Me.lblConf.TabIndex = 26
		Me.lblConf.Text = "               Comm Off"
		Me.lblConf.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 56)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(41, 17)
		Me.Label3.TabIndex = 24
		Me.Label3.Text = "GPIB "
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 152)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(121, 17)
		Me.Label1.TabIndex = 23
		Me.Label1.Text = "Audio Generator"
		'
		'_lblInp_7
		'
		Me._lblInp_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblInp_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInp_7.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblInp_7.ForeColor = System.Drawing.Color.Cyan
		Me.lblInp.SetIndex(Me._lblInp_7, CType(7, Short))
		Me._lblInp_7.Location = New System.Drawing.Point(408, 272)
		Me._lblInp_7.Name = "_lblInp_7"
		Me._lblInp_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInp_7.Size = New System.Drawing.Size(88, 17)
		Me._lblInp_7.TabIndex = 21
		Me._lblInp_7.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblInp_6
		'
		Me._lblInp_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblInp_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInp_6.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblInp_6.ForeColor = System.Drawing.Color.Cyan
		Me.lblInp.SetIndex(Me._lblInp_6, CType(6, Short))
		Me._lblInp_6.Location = New System.Drawing.Point(408, 256)
		Me._lblInp_6.Name = "_lblInp_6"
		Me._lblInp_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInp_6.Size = New System.Drawing.Size(88, 17)
		Me._lblInp_6.TabIndex = 20
		Me._lblInp_6.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblInp_5
		'
		Me._lblInp_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblInp_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInp_5.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblInp_5.ForeColor = System.Drawing.Color.Cyan
		Me.lblInp.SetIndex(Me._lblInp_5, CType(5, Short))
		Me._lblInp_5.Location = New System.Drawing.Point(408, 240)
		Me._lblInp_5.Name = "_lblInp_5"
		Me._lblInp_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInp_5.Size = New System.Drawing.Size(88, 17)
		Me._lblInp_5.TabIndex = 19
		Me._lblInp_5.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblInp_4
		'
		Me._lblInp_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblInp_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInp_4.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblInp_4.ForeColor = System.Drawing.Color.Cyan
		Me.lblInp.SetIndex(Me._lblInp_4, CType(4, Short))
		Me._lblInp_4.Location = New System.Drawing.Point(408, 224)
		Me._lblInp_4.Name = "_lblInp_4"
		Me._lblInp_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInp_4.Size = New System.Drawing.Size(88, 17)
		Me._lblInp_4.TabIndex = 18
		Me._lblInp_4.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblInp_3
		'
		Me._lblInp_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblInp_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInp_3.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblInp_3.ForeColor = System.Drawing.Color.Cyan
		Me.lblInp.SetIndex(Me._lblInp_3, CType(3, Short))
		Me._lblInp_3.Location = New System.Drawing.Point(288, 272)
		Me._lblInp_3.Name = "_lblInp_3"
		Me._lblInp_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInp_3.Size = New System.Drawing.Size(88, 17)
		Me._lblInp_3.TabIndex = 17
		Me._lblInp_3.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblInp_2
		'
		Me._lblInp_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblInp_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInp_2.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblInp_2.ForeColor = System.Drawing.Color.Cyan
		Me.lblInp.SetIndex(Me._lblInp_2, CType(2, Short))
		Me._lblInp_2.Location = New System.Drawing.Point(288, 256)
		Me._lblInp_2.Name = "_lblInp_2"
		Me._lblInp_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInp_2.Size = New System.Drawing.Size(88, 17)
		Me._lblInp_2.TabIndex = 16
		Me._lblInp_2.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblInp_1
		'
		Me._lblInp_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblInp_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInp_1.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblInp_1.ForeColor = System.Drawing.Color.Cyan
		Me.lblInp.SetIndex(Me._lblInp_1, CType(1, Short))
		Me._lblInp_1.Location = New System.Drawing.Point(288, 240)
		Me._lblInp_1.Name = "_lblInp_1"
		Me._lblInp_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInp_1.Size = New System.Drawing.Size(88, 17)
		Me._lblInp_1.TabIndex = 15
		Me._lblInp_1.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblInp_0
		'
		Me._lblInp_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblInp_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInp_0.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblInp_0.ForeColor = System.Drawing.Color.Cyan
		Me.lblInp.SetIndex(Me._lblInp_0, CType(0, Short))
		Me._lblInp_0.Location = New System.Drawing.Point(288, 224)
		Me._lblInp_0.Name = "_lblInp_0"
		Me._lblInp_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInp_0.Size = New System.Drawing.Size(88, 17)
		Me._lblInp_0.TabIndex = 14
		Me._lblInp_0.Text = " 1 1 1 1 1 1 1 1"
		'
		'_LblOMsk_0
		'
		Me._LblOMsk_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._LblOMsk_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LblOMsk_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LblOMsk_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblOMsk.SetIndex(Me._LblOMsk_0, CType(0, Short))
		Me._LblOMsk_0.Location = New System.Drawing.Point(31, 208)
		Me._LblOMsk_0.Name = "_LblOMsk_0"
		Me._LblOMsk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LblOMsk_0.Size = New System.Drawing.Size(97, 17)
		Me._LblOMsk_0.TabIndex = 4
		Me._LblOMsk_0.Text = "    0 1 2 3 4 5 6 7"
		'
		'_lblOrder_3
		'
		Me._lblOrder_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblOrder.SetIndex(Me._lblOrder_3, CType(3, Short))
		Me._lblOrder_3.Location = New System.Drawing.Point(24, 272)
		Me._lblOrder_3.Name = "_lblOrder_3"
		Me._lblOrder_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_3.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_3.TabIndex = 13
		Me._lblOrder_3.Text = "3"
		'
		'_lblOrder_2
		'
		Me._lblOrder_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblOrder.SetIndex(Me._lblOrder_2, CType(2, Short))
		Me._lblOrder_2.Location = New System.Drawing.Point(24, 256)
		Me._lblOrder_2.Name = "_lblOrder_2"
		Me._lblOrder_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_2.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_2.TabIndex = 12
		Me._lblOrder_2.Text = "2"
		'
		'_lblOrder_1
		'
		Me._lblOrder_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblOrder.SetIndex(Me._lblOrder_1, CType(1, Short))
		Me._lblOrder_1.Location = New System.Drawing.Point(24, 240)
		Me._lblOrder_1.Name = "_lblOrder_1"
		Me._lblOrder_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_1.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_1.TabIndex = 11
		Me._lblOrder_1.Text = "1"
		'
		'_lblOut_7
		'
		Me._lblOut_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblOut_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOut_7.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblOut_7.ForeColor = System.Drawing.Color.Yellow
		Me.lblOut.SetIndex(Me._lblOut_7, CType(7, Short))
		Me._lblOut_7.Location = New System.Drawing.Point(160, 272)
		Me._lblOut_7.Name = "_lblOut_7"
		Me._lblOut_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOut_7.Size = New System.Drawing.Size(88, 17)
		Me._lblOut_7.TabIndex = 10
		Me._lblOut_7.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblOut_6
		'
		Me._lblOut_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblOut_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOut_6.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblOut_6.ForeColor = System.Drawing.Color.Yellow
		Me.lblOut.SetIndex(Me._lblOut_6, CType(6, Short))
		Me._lblOut_6.Location = New System.Drawing.Point(160, 256)
		Me._lblOut_6.Name = "_lblOut_6"
		Me._lblOut_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOut_6.Size = New System.Drawing.Size(88, 17)
		Me._lblOut_6.TabIndex = 9
		Me._lblOut_6.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblOut_5
		'
		Me._lblOut_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblOut_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOut_5.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblOut_5.ForeColor = System.Drawing.Color.Yellow
		Me.lblOut.SetIndex(Me._lblOut_5, CType(5, Short))
		Me._lblOut_5.Location = New System.Drawing.Point(160, 240)
		Me._lblOut_5.Name = "_lblOut_5"
		Me._lblOut_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOut_5.Size = New System.Drawing.Size(88, 17)
		Me._lblOut_5.TabIndex = 8
		Me._lblOut_5.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblOut_4
		'
		Me._lblOut_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblOut_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOut_4.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblOut_4.ForeColor = System.Drawing.Color.Yellow
		Me.lblOut.SetIndex(Me._lblOut_4, CType(4, Short))
		Me._lblOut_4.Location = New System.Drawing.Point(160, 224)
		Me._lblOut_4.Name = "_lblOut_4"
		Me._lblOut_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOut_4.Size = New System.Drawing.Size(88, 17)
		Me._lblOut_4.TabIndex = 7
		Me._lblOut_4.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblOut_3
		'
		Me._lblOut_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblOut_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOut_3.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblOut_3.ForeColor = System.Drawing.Color.Yellow
		Me.lblOut.SetIndex(Me._lblOut_3, CType(3, Short))
		Me._lblOut_3.Location = New System.Drawing.Point(40, 272)
		Me._lblOut_3.Name = "_lblOut_3"
		Me._lblOut_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOut_3.Size = New System.Drawing.Size(88, 17)
		Me._lblOut_3.TabIndex = 6
		Me._lblOut_3.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblOut_2
		'
		Me._lblOut_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblOut_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOut_2.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblOut_2.ForeColor = System.Drawing.Color.Yellow
		Me.lblOut.SetIndex(Me._lblOut_2, CType(2, Short))
		Me._lblOut_2.Location = New System.Drawing.Point(40, 256)
		Me._lblOut_2.Name = "_lblOut_2"
		Me._lblOut_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOut_2.Size = New System.Drawing.Size(88, 17)
		Me._lblOut_2.TabIndex = 5
		Me._lblOut_2.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblOut_1
		'
		Me._lblOut_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblOut_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOut_1.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblOut_1.ForeColor = System.Drawing.Color.Yellow
		Me.lblOut.SetIndex(Me._lblOut_1, CType(1, Short))
		Me._lblOut_1.Location = New System.Drawing.Point(40, 240)
		Me._lblOut_1.Name = "_lblOut_1"
		Me._lblOut_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOut_1.Size = New System.Drawing.Size(88, 17)
		Me._lblOut_1.TabIndex = 3
		Me._lblOut_1.Text = " 1 1 1 1 1 1 1 1"
		'
		'_lblOrder_0
		'
		Me._lblOrder_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblOrder_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOrder_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblOrder_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblOrder.SetIndex(Me._lblOrder_0, CType(0, Short))
		Me._lblOrder_0.Location = New System.Drawing.Point(24, 224)
		Me._lblOrder_0.Name = "_lblOrder_0"
		Me._lblOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOrder_0.Size = New System.Drawing.Size(11, 17)
		Me._lblOrder_0.TabIndex = 2
		Me._lblOrder_0.Text = "0"
		'
		'_lblOut_0
		'
		Me._lblOut_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._lblOut_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblOut_0.Font = New System.Drawing.Font("Gulim", 8.25!)
		Me._lblOut_0.ForeColor = System.Drawing.Color.Yellow
		Me.lblOut.SetIndex(Me._lblOut_0, CType(0, Short))
		Me._lblOut_0.Location = New System.Drawing.Point(40, 224)
		Me._lblOut_0.Name = "_lblOut_0"
		Me._lblOut_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblOut_0.Size = New System.Drawing.Size(88, 17)
		Me._lblOut_0.TabIndex = 1
		Me._lblOut_0.Text = " 1 1 1 1 1 1 1 1"
		'
		'frmGpioMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(757, 357)
		Me.Controls.Add(Me.txtWidTime)
		Me.Controls.Add(Me.cmbPoleWidth)
		Me.Controls.Add(Me.txtBitAdrWidth)
		Me.Controls.Add(Me.cmbBitWidth)
		Me.Controls.Add(Me.cmdGetWidth)
		Me.Controls.Add(Me.cmbLpN)
		Me.Controls.Add(Me.cmdBitOnOff)
		Me.Controls.Add(Me.txtBitTimeOnOf)
		Me.Controls.Add(Me.cmbBitOnOf)
		Me.Controls.Add(Me.txtBitAdrOnOf)
		Me.Controls.Add(Me.cmbPoleOnOf)
		Me.Controls.Add(Me.cmdDpChk)
		Me.Controls.Add(Me.txtDptime)
		Me.Controls.Add(Me.cmdLevel)
		Me.Controls.Add(Me.cmbDtmf)
		Me.Controls.Add(Me._txtLev_1)
		Me.Controls.Add(Me.cmdOscSet)
		Me.Controls.Add(Me._txtLev_0)
		Me.Controls.Add(Me.txtFreq)
		Me.Controls.Add(Me.cmbGpAdr)
		Me.Controls.Add(Me.cmdGpInit)
		Me.Controls.Add(Me.cmdGpRcv)
		Me.Controls.Add(Me.cmdGpSnd)
		Me.Controls.Add(Me.txtGpRcv)
		Me.Controls.Add(Me.txtGpSnd)
		Me.Controls.Add(Me._optPort_3)
		Me.Controls.Add(Me._optPort_2)
		Me.Controls.Add(Me._optPort_1)
		Me.Controls.Add(Me._optPort_0)
		Me.Controls.Add(Me.cmdOutClr)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.cmdOpen)
		Me.Controls.Add(Me._Line2_3)
		Me.Controls.Add(Me.Label33)
		Me.Controls.Add(Me.lblStat2)
		Me.Controls.Add(Me.Label31)
		Me.Controls.Add(Me.lblWidth)
		Me.Controls.Add(Me.Label28)
		Me.Controls.Add(Me.Label25)
		Me.Controls.Add(Me.Label27)
		Me.Controls.Add(Me.Label26)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me._Line2_1)
		Me.Controls.Add(Me.Label29)
		Me.Controls.Add(Me._lblPt_6)
		Me.Controls.Add(Me._lblPt_5)
		Me.Controls.Add(Me._lblPt_4)
		Me.Controls.Add(Me._Line2_7)
		Me.Controls.Add(Me.Label24)
		Me.Controls.Add(Me.Label23)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me._Line2_6)
		Me.Controls.Add(Me.lblPPS)
		Me.Controls.Add(Me.Label20)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.lblRate)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.lblDpNum)
		Me.Controls.Add(Me.lblStat)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Line8)
		Me.Controls.Add(Me.Line7)
		Me.Controls.Add(Me.Line6)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.lblGpSt)
		Me.Controls.Add(Me.lblSample)
		Me.Controls.Add(Me._Line2_4)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me._Line2_2)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me._Line2_0)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.lblSel)
		Me.Controls.Add(Me._lblION_3)
		Me.Controls.Add(Me._lblION_2)
		Me.Controls.Add(Me._lblION_1)
		Me.Controls.Add(Me._lblION_0)
		Me.Controls.Add(Me._lblOrder_15)
		Me.Controls.Add(Me._lblOrder_14)
		Me.Controls.Add(Me._lblOrder_13)
		Me.Controls.Add(Me._lblOrder_12)
		Me.Controls.Add(Me._lblOrder_11)
		Me.Controls.Add(Me._lblOrder_10)
		Me.Controls.Add(Me._lblOrder_9)
		Me.Controls.Add(Me._lblOrder_8)
		Me.Controls.Add(Me._lblOrder_7)
		Me.Controls.Add(Me._lblOrder_6)
		Me.Controls.Add(Me._lblOrder_5)
		Me.Controls.Add(Me._lblOrder_4)
		Me.Controls.Add(Me._lblPt_3)
		Me.Controls.Add(Me._LblOMsk_3)
		Me.Controls.Add(Me._LblOMsk_2)
		Me.Controls.Add(Me._LblOMsk_1)
		Me.Controls.Add(Me.lblConf)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me._lblInp_7)
		Me.Controls.Add(Me._lblInp_6)
		Me.Controls.Add(Me._lblInp_5)
		Me.Controls.Add(Me._lblInp_4)
		Me.Controls.Add(Me._lblInp_3)
		Me.Controls.Add(Me._lblInp_2)
		Me.Controls.Add(Me._lblInp_1)
		Me.Controls.Add(Me._lblInp_0)
		Me.Controls.Add(Me._LblOMsk_0)
		Me.Controls.Add(Me._lblOrder_3)
		Me.Controls.Add(Me._lblOrder_2)
		Me.Controls.Add(Me._lblOrder_1)
		Me.Controls.Add(Me._lblOut_7)
		Me.Controls.Add(Me._lblOut_6)
		Me.Controls.Add(Me._lblOut_5)
		Me.Controls.Add(Me._lblOut_4)
		Me.Controls.Add(Me._lblOut_3)
		Me.Controls.Add(Me._lblOut_2)
		Me.Controls.Add(Me._lblOut_1)
		Me.Controls.Add(Me._lblOrder_0)
		Me.Controls.Add(Me._lblOut_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.SystemColors.HighlightText
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(11, 30)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmGpioMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = " Monitor for USB-GPIO"
		CType(Me.LblOMsk, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblION, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblInp, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblOut, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.optPort, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtLev, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
