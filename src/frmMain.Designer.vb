<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabPCBTraceWidth = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.grpPCBTraceWidth = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblCE = New System.Windows.Forms.Label
        Me.lblBE = New System.Windows.Forms.Label
        Me.lblKE = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblCI = New System.Windows.Forms.Label
        Me.lblBI = New System.Windows.Forms.Label
        Me.lblKI = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtPowerLossInternal = New System.Windows.Forms.TextBox
        Me.txtPowerLossExternal = New System.Windows.Forms.TextBox
        Me.txtVoltageDropInternal = New System.Windows.Forms.TextBox
        Me.txtVoltageDropExternal = New System.Windows.Forms.TextBox
        Me.txtResistanceInternal = New System.Windows.Forms.TextBox
        Me.txtResistanceExternal = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTraceWidthInternal = New System.Windows.Forms.TextBox
        Me.txtTraceWidthExternal = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboTraceWidthUnit = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTraceLength = New System.Windows.Forms.TextBox
        Me.cboTraceLengthUnit = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.valTemperatureAmbient = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.valTemperatureRise = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboThicknessUnit = New System.Windows.Forms.ComboBox
        Me.txtThickness = New System.Windows.Forms.TextBox
        Me.txtCurrent = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tabAWG = New System.Windows.Forms.TabPage
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtAWGResistance = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtAWGCopperArea = New System.Windows.Forms.TextBox
        Me.txtAWGCopperDiameter = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.cboAWGMetrial = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.valAWGTemp = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.valAWG = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tabMain.SuspendLayout()
        Me.tabPCBTraceWidth.SuspendLayout()
        Me.grpPCBTraceWidth.SuspendLayout()
        CType(Me.valTemperatureAmbient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valTemperatureRise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAWG.SuspendLayout()
        CType(Me.valAWGTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valAWG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabPCBTraceWidth)
        Me.tabMain.Controls.Add(Me.tabAWG)
        Me.tabMain.Location = New System.Drawing.Point(12, 12)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(465, 616)
        Me.tabMain.TabIndex = 0
        '
        'tabPCBTraceWidth
        '
        Me.tabPCBTraceWidth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabPCBTraceWidth.Controls.Add(Me.Label21)
        Me.tabPCBTraceWidth.Controls.Add(Me.LinkLabel2)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label37)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label36)
        Me.tabPCBTraceWidth.Controls.Add(Me.grpPCBTraceWidth)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label14)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label15)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label16)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtPowerLossInternal)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtPowerLossExternal)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtVoltageDropInternal)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtVoltageDropExternal)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtResistanceInternal)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtResistanceExternal)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label13)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtTraceWidthInternal)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtTraceWidthExternal)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label12)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label11)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label10)
        Me.tabPCBTraceWidth.Controls.Add(Me.cboTraceWidthUnit)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label9)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label8)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label7)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtTraceLength)
        Me.tabPCBTraceWidth.Controls.Add(Me.cboTraceLengthUnit)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label6)
        Me.tabPCBTraceWidth.Controls.Add(Me.valTemperatureAmbient)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label5)
        Me.tabPCBTraceWidth.Controls.Add(Me.valTemperatureRise)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label4)
        Me.tabPCBTraceWidth.Controls.Add(Me.cboThicknessUnit)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtThickness)
        Me.tabPCBTraceWidth.Controls.Add(Me.txtCurrent)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label3)
        Me.tabPCBTraceWidth.Controls.Add(Me.Label2)
        Me.tabPCBTraceWidth.Location = New System.Drawing.Point(4, 21)
        Me.tabPCBTraceWidth.Name = "tabPCBTraceWidth"
        Me.tabPCBTraceWidth.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPCBTraceWidth.Size = New System.Drawing.Size(457, 591)
        Me.tabPCBTraceWidth.TabIndex = 0
        Me.tabPCBTraceWidth.Text = "PCB Trace Width"
        Me.tabPCBTraceWidth.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Location = New System.Drawing.Point(356, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 21)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "[A]"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkLabel2.Location = New System.Drawing.Point(3, 563)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(447, 21)
        Me.LinkLabel2.TabIndex = 45
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://circuitcalculator.com"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Location = New System.Drawing.Point(356, 93)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 21)
        Me.Label37.TabIndex = 40
        Me.Label37.Text = "[℃]"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Location = New System.Drawing.Point(356, 66)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 21)
        Me.Label36.TabIndex = 39
        Me.Label36.Text = "[℃]"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpPCBTraceWidth
        '
        Me.grpPCBTraceWidth.Controls.Add(Me.Label25)
        Me.grpPCBTraceWidth.Controls.Add(Me.Label26)
        Me.grpPCBTraceWidth.Controls.Add(Me.Label27)
        Me.grpPCBTraceWidth.Controls.Add(Me.lblCE)
        Me.grpPCBTraceWidth.Controls.Add(Me.lblBE)
        Me.grpPCBTraceWidth.Controls.Add(Me.lblKE)
        Me.grpPCBTraceWidth.Controls.Add(Me.Label24)
        Me.grpPCBTraceWidth.Controls.Add(Me.lblCI)
        Me.grpPCBTraceWidth.Controls.Add(Me.lblBI)
        Me.grpPCBTraceWidth.Controls.Add(Me.lblKI)
        Me.grpPCBTraceWidth.Controls.Add(Me.Label1)
        Me.grpPCBTraceWidth.Controls.Add(Me.Label20)
        Me.grpPCBTraceWidth.Controls.Add(Me.Label19)
        Me.grpPCBTraceWidth.Controls.Add(Me.Label18)
        Me.grpPCBTraceWidth.Location = New System.Drawing.Point(19, 307)
        Me.grpPCBTraceWidth.Name = "grpPCBTraceWidth"
        Me.grpPCBTraceWidth.Size = New System.Drawing.Size(417, 253)
        Me.grpPCBTraceWidth.TabIndex = 34
        Me.grpPCBTraceWidth.TabStop = False
        Me.grpPCBTraceWidth.Text = "단위변환 && 참고 수식"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.Location = New System.Drawing.Point(87, 145)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 21)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "c = "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label26.Location = New System.Drawing.Point(87, 123)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 21)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "b = "
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.Location = New System.Drawing.Point(87, 102)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 21)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "k = "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCE
        '
        Me.lblCE.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCE.Location = New System.Drawing.Point(234, 144)
        Me.lblCE.Name = "lblCE"
        Me.lblCE.Size = New System.Drawing.Size(66, 21)
        Me.lblCE.TabIndex = 45
        Me.lblCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBE
        '
        Me.lblBE.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblBE.Location = New System.Drawing.Point(234, 123)
        Me.lblBE.Name = "lblBE"
        Me.lblBE.Size = New System.Drawing.Size(66, 21)
        Me.lblBE.TabIndex = 44
        Me.lblBE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKE
        '
        Me.lblKE.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblKE.Location = New System.Drawing.Point(234, 102)
        Me.lblKE.Name = "lblKE"
        Me.lblKE.Size = New System.Drawing.Size(66, 21)
        Me.lblKE.TabIndex = 43
        Me.lblKE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 166)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(400, 27)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "where k, b, and c are constants resulting from curve fitting to the IPC-2221 curv" & _
            "es"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCI
        '
        Me.lblCI.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCI.Location = New System.Drawing.Point(146, 145)
        Me.lblCI.Name = "lblCI"
        Me.lblCI.Size = New System.Drawing.Size(66, 21)
        Me.lblCI.TabIndex = 41
        Me.lblCI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBI
        '
        Me.lblBI.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblBI.Location = New System.Drawing.Point(146, 123)
        Me.lblBI.Name = "lblBI"
        Me.lblBI.Size = New System.Drawing.Size(66, 21)
        Me.lblBI.TabIndex = 40
        Me.lblBI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKI
        '
        Me.lblKI.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblKI.Location = New System.Drawing.Point(146, 102)
        Me.lblKI.Name = "lblKI"
        Me.lblKI.Size = New System.Drawing.Size(66, 21)
        Me.lblKI.TabIndex = 39
        Me.lblKI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 21)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Constant Desscription      Internal     |     External"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 215)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(400, 21)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Width[mils] = Area[mils^2]/(Thickness[oz]*1.378[mils/oz]) "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(400, 21)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Area[mils^2] = (Current[Amps]/(k*(Temp_Rise[deg. C])^b))^(1/c)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(400, 21)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "1cm = 0.393701 inch = 393.7008 mil = 0.032808 ft"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(356, 270)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 21)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "[W]"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(356, 243)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 21)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "[V]"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(356, 216)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 21)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "[Ω]"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPowerLossInternal
        '
        Me.txtPowerLossInternal.Location = New System.Drawing.Point(150, 270)
        Me.txtPowerLossInternal.Name = "txtPowerLossInternal"
        Me.txtPowerLossInternal.Size = New System.Drawing.Size(95, 21)
        Me.txtPowerLossInternal.TabIndex = 30
        Me.txtPowerLossInternal.Text = "0"
        '
        'txtPowerLossExternal
        '
        Me.txtPowerLossExternal.Location = New System.Drawing.Point(255, 269)
        Me.txtPowerLossExternal.Name = "txtPowerLossExternal"
        Me.txtPowerLossExternal.Size = New System.Drawing.Size(95, 21)
        Me.txtPowerLossExternal.TabIndex = 29
        Me.txtPowerLossExternal.Text = "0"
        '
        'txtVoltageDropInternal
        '
        Me.txtVoltageDropInternal.Location = New System.Drawing.Point(150, 243)
        Me.txtVoltageDropInternal.Name = "txtVoltageDropInternal"
        Me.txtVoltageDropInternal.Size = New System.Drawing.Size(95, 21)
        Me.txtVoltageDropInternal.TabIndex = 28
        Me.txtVoltageDropInternal.Text = "0"
        '
        'txtVoltageDropExternal
        '
        Me.txtVoltageDropExternal.Location = New System.Drawing.Point(255, 242)
        Me.txtVoltageDropExternal.Name = "txtVoltageDropExternal"
        Me.txtVoltageDropExternal.Size = New System.Drawing.Size(95, 21)
        Me.txtVoltageDropExternal.TabIndex = 27
        Me.txtVoltageDropExternal.Text = "0"
        '
        'txtResistanceInternal
        '
        Me.txtResistanceInternal.Location = New System.Drawing.Point(150, 216)
        Me.txtResistanceInternal.Name = "txtResistanceInternal"
        Me.txtResistanceInternal.Size = New System.Drawing.Size(95, 21)
        Me.txtResistanceInternal.TabIndex = 26
        Me.txtResistanceInternal.Text = "0"
        '
        'txtResistanceExternal
        '
        Me.txtResistanceExternal.Location = New System.Drawing.Point(255, 215)
        Me.txtResistanceExternal.Name = "txtResistanceExternal"
        Me.txtResistanceExternal.Size = New System.Drawing.Size(95, 21)
        Me.txtResistanceExternal.TabIndex = 25
        Me.txtResistanceExternal.Text = "0"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(356, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 21)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "단위"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTraceWidthInternal
        '
        Me.txtTraceWidthInternal.Location = New System.Drawing.Point(150, 189)
        Me.txtTraceWidthInternal.Name = "txtTraceWidthInternal"
        Me.txtTraceWidthInternal.Size = New System.Drawing.Size(95, 21)
        Me.txtTraceWidthInternal.TabIndex = 23
        Me.txtTraceWidthInternal.Text = "0"
        '
        'txtTraceWidthExternal
        '
        Me.txtTraceWidthExternal.Location = New System.Drawing.Point(255, 188)
        Me.txtTraceWidthExternal.Name = "txtTraceWidthExternal"
        Me.txtTraceWidthExternal.Size = New System.Drawing.Size(95, 21)
        Me.txtTraceWidthExternal.TabIndex = 22
        Me.txtTraceWidthExternal.Text = "0"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(17, 268)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 21)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "전력손실:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(17, 240)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 21)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "전압강하:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(17, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(127, 21)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "저항값:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboTraceWidthUnit
        '
        Me.cboTraceWidthUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTraceWidthUnit.FormattingEnabled = True
        Me.cboTraceWidthUnit.Items.AddRange(New Object() {"mil", "mm", "um"})
        Me.cboTraceWidthUnit.Location = New System.Drawing.Point(356, 189)
        Me.cboTraceWidthUnit.Name = "cboTraceWidthUnit"
        Me.cboTraceWidthUnit.Size = New System.Drawing.Size(80, 20)
        Me.cboTraceWidthUnit.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(17, 187)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 21)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "패턴 두께:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(150, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 21)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "PCB 내층"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(256, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 21)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "PCB 외층"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTraceLength
        '
        Me.txtTraceLength.Location = New System.Drawing.Point(150, 119)
        Me.txtTraceLength.Name = "txtTraceLength"
        Me.txtTraceLength.Size = New System.Drawing.Size(200, 21)
        Me.txtTraceLength.TabIndex = 14
        Me.txtTraceLength.Text = "30"
        '
        'cboTraceLengthUnit
        '
        Me.cboTraceLengthUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTraceLengthUnit.FormattingEnabled = True
        Me.cboTraceLengthUnit.Items.AddRange(New Object() {"inch", "feet", "mil", "mm", "um", "cm", "m"})
        Me.cboTraceLengthUnit.Location = New System.Drawing.Point(356, 120)
        Me.cboTraceLengthUnit.Name = "cboTraceLengthUnit"
        Me.cboTraceLengthUnit.Size = New System.Drawing.Size(80, 20)
        Me.cboTraceLengthUnit.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(17, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 21)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "트레이스(패턴) 길이:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valTemperatureAmbient
        '
        Me.valTemperatureAmbient.Location = New System.Drawing.Point(150, 93)
        Me.valTemperatureAmbient.Name = "valTemperatureAmbient"
        Me.valTemperatureAmbient.Size = New System.Drawing.Size(200, 21)
        Me.valTemperatureAmbient.TabIndex = 10
        Me.valTemperatureAmbient.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(17, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 21)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "대기(주변) 온도:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valTemperatureRise
        '
        Me.valTemperatureRise.Location = New System.Drawing.Point(150, 66)
        Me.valTemperatureRise.Name = "valTemperatureRise"
        Me.valTemperatureRise.Size = New System.Drawing.Size(200, 21)
        Me.valTemperatureRise.TabIndex = 8
        Me.valTemperatureRise.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(17, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 21)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "허용 상승 온도:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboThicknessUnit
        '
        Me.cboThicknessUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboThicknessUnit.FormattingEnabled = True
        Me.cboThicknessUnit.Items.AddRange(New Object() {"oz/ft^2", "mil", "mm", "um"})
        Me.cboThicknessUnit.Location = New System.Drawing.Point(356, 40)
        Me.cboThicknessUnit.Name = "cboThicknessUnit"
        Me.cboThicknessUnit.Size = New System.Drawing.Size(80, 20)
        Me.cboThicknessUnit.TabIndex = 6
        '
        'txtThickness
        '
        Me.txtThickness.Location = New System.Drawing.Point(150, 39)
        Me.txtThickness.Name = "txtThickness"
        Me.txtThickness.Size = New System.Drawing.Size(200, 21)
        Me.txtThickness.TabIndex = 5
        Me.txtThickness.Text = "0.5"
        '
        'txtCurrent
        '
        Me.txtCurrent.Location = New System.Drawing.Point(150, 12)
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Size = New System.Drawing.Size(200, 21)
        Me.txtCurrent.TabIndex = 4
        Me.txtCurrent.Text = "40"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(17, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 21)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "전도체(동박)두께:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(17, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "입력 전류:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabAWG
        '
        Me.tabAWG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabAWG.Controls.Add(Me.GroupBox1)
        Me.tabAWG.Controls.Add(Me.LinkLabel1)
        Me.tabAWG.Controls.Add(Me.Label39)
        Me.tabAWG.Controls.Add(Me.Label38)
        Me.tabAWG.Controls.Add(Me.Label34)
        Me.tabAWG.Controls.Add(Me.Label32)
        Me.tabAWG.Controls.Add(Me.txtAWGResistance)
        Me.tabAWG.Controls.Add(Me.Label31)
        Me.tabAWG.Controls.Add(Me.txtAWGCopperArea)
        Me.tabAWG.Controls.Add(Me.txtAWGCopperDiameter)
        Me.tabAWG.Controls.Add(Me.Label29)
        Me.tabAWG.Controls.Add(Me.cboAWGMetrial)
        Me.tabAWG.Controls.Add(Me.Label28)
        Me.tabAWG.Controls.Add(Me.valAWGTemp)
        Me.tabAWG.Controls.Add(Me.Label22)
        Me.tabAWG.Controls.Add(Me.valAWG)
        Me.tabAWG.Controls.Add(Me.Label23)
        Me.tabAWG.Location = New System.Drawing.Point(4, 21)
        Me.tabAWG.Name = "tabAWG"
        Me.tabAWG.Size = New System.Drawing.Size(457, 591)
        Me.tabAWG.TabIndex = 1
        Me.tabAWG.Text = "AWG to metric Parameter"
        Me.tabAWG.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 566)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(453, 21)
        Me.LinkLabel1.TabIndex = 44
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.technick.net"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Location = New System.Drawing.Point(356, 12)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 21)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "[AWG]"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Location = New System.Drawing.Point(356, 39)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 21)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "[℃]"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Location = New System.Drawing.Point(356, 117)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 21)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "[Ω/m]"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Location = New System.Drawing.Point(356, 91)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 21)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "[mm, mm²]"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAWGResistance
        '
        Me.txtAWGResistance.Location = New System.Drawing.Point(150, 118)
        Me.txtAWGResistance.Name = "txtAWGResistance"
        Me.txtAWGResistance.Size = New System.Drawing.Size(200, 21)
        Me.txtAWGResistance.TabIndex = 29
        Me.txtAWGResistance.Text = "0"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(17, 115)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(127, 21)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "저항값:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAWGCopperArea
        '
        Me.txtAWGCopperArea.Location = New System.Drawing.Point(255, 91)
        Me.txtAWGCopperArea.Name = "txtAWGCopperArea"
        Me.txtAWGCopperArea.Size = New System.Drawing.Size(95, 21)
        Me.txtAWGCopperArea.TabIndex = 27
        Me.txtAWGCopperArea.Text = "0"
        '
        'txtAWGCopperDiameter
        '
        Me.txtAWGCopperDiameter.Location = New System.Drawing.Point(150, 91)
        Me.txtAWGCopperDiameter.Name = "txtAWGCopperDiameter"
        Me.txtAWGCopperDiameter.Size = New System.Drawing.Size(95, 21)
        Me.txtAWGCopperDiameter.TabIndex = 25
        Me.txtAWGCopperDiameter.Text = "0"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(17, 91)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(127, 21)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "도체 직경 / 면적:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboAWGMetrial
        '
        Me.cboAWGMetrial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAWGMetrial.FormattingEnabled = True
        Me.cboAWGMetrial.Items.AddRange(New Object() {"Copper", "Silver", "Aluminium", "Tungsten", "Iron", "Platinum", "Manganin", "Mercury", "Nichrome"})
        Me.cboAWGMetrial.Location = New System.Drawing.Point(150, 66)
        Me.cboAWGMetrial.Name = "cboAWGMetrial"
        Me.cboAWGMetrial.Size = New System.Drawing.Size(200, 20)
        Me.cboAWGMetrial.TabIndex = 16
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(17, 65)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(127, 21)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "재질:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valAWGTemp
        '
        Me.valAWGTemp.Location = New System.Drawing.Point(150, 39)
        Me.valAWGTemp.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.valAWGTemp.Name = "valAWGTemp"
        Me.valAWGTemp.Size = New System.Drawing.Size(200, 21)
        Me.valAWGTemp.TabIndex = 14
        Me.valAWGTemp.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(17, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(127, 21)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "온도:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valAWG
        '
        Me.valAWG.Location = New System.Drawing.Point(150, 12)
        Me.valAWG.Name = "valAWG"
        Me.valAWG.Size = New System.Drawing.Size(200, 21)
        Me.valAWG.TabIndex = 12
        Me.valAWG.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(17, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(127, 21)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "전선규격:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label17.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.Location = New System.Drawing.Point(0, 640)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(488, 16)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "almerex™ [author@mail.example]"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(20, 17)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(391, 388)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = resources.GetString("Label30.Text")
        Me.Label30.UseCompatibleTextRendering = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 153)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 409)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "내열 PVB 전선의 AWG별 허용 전류"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 656)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.tabMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Electronics Calculator"
        Me.tabMain.ResumeLayout(False)
        Me.tabPCBTraceWidth.ResumeLayout(False)
        Me.tabPCBTraceWidth.PerformLayout()
        Me.grpPCBTraceWidth.ResumeLayout(False)
        CType(Me.valTemperatureAmbient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valTemperatureRise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAWG.ResumeLayout(False)
        Me.tabAWG.PerformLayout()
        CType(Me.valAWGTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valAWG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabPCBTraceWidth As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboThicknessUnit As System.Windows.Forms.ComboBox
    Friend WithEvents txtThickness As System.Windows.Forms.TextBox
    Friend WithEvents txtCurrent As System.Windows.Forms.TextBox
    Friend WithEvents valTemperatureRise As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents valTemperatureAmbient As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboTraceLengthUnit As System.Windows.Forms.ComboBox
    Friend WithEvents txtTraceLength As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboTraceWidthUnit As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPowerLossInternal As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerLossExternal As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageDropInternal As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageDropExternal As System.Windows.Forms.TextBox
    Friend WithEvents txtResistanceInternal As System.Windows.Forms.TextBox
    Friend WithEvents txtResistanceExternal As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTraceWidthInternal As System.Windows.Forms.TextBox
    Friend WithEvents txtTraceWidthExternal As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents grpPCBTraceWidth As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblKI As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblCI As System.Windows.Forms.Label
    Friend WithEvents lblBI As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblCE As System.Windows.Forms.Label
    Friend WithEvents lblBE As System.Windows.Forms.Label
    Friend WithEvents lblKE As System.Windows.Forms.Label
    Friend WithEvents tabAWG As System.Windows.Forms.TabPage
    Friend WithEvents cboAWGMetrial As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents valAWGTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents valAWG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtAWGResistance As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtAWGCopperArea As System.Windows.Forms.TextBox
    Friend WithEvents txtAWGCopperDiameter As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

End Class
