Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って編集しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.gbxConnection = New System.Windows.Forms.GroupBox
        Me.btnDisconnect = New System.Windows.Forms.Button
        Me.btnConnect = New System.Windows.Forms.Button
        Me.cmbParameter = New System.Windows.Forms.ComboBox
        Me.lblParameter = New System.Windows.Forms.Label
        Me.tabOrbit = New System.Windows.Forms.TabControl
        Me.tabOriginal = New System.Windows.Forms.TabPage
        Me.txtIONo = New System.Windows.Forms.TextBox
        Me.lblIONo = New System.Windows.Forms.Label
        Me.chkAreaDataNo = New System.Windows.Forms.CheckBox
        Me.chkJ8PosNo = New System.Windows.Forms.CheckBox
        Me.chkJ7PosNo = New System.Windows.Forms.CheckBox
        Me.txtJ8PosNo = New System.Windows.Forms.TextBox
        Me.txtJ7PosNo = New System.Windows.Forms.TextBox
        Me.txtToolNo = New System.Windows.Forms.TextBox
        Me.txtExtSpeed = New System.Windows.Forms.TextBox
        Me.txtPositionCount = New System.Windows.Forms.TextBox
        Me.txtCorrectionMethod = New System.Windows.Forms.TextBox
        Me.txtCorrectionFactor = New System.Windows.Forms.TextBox
        Me.txtAreaDataNo = New System.Windows.Forms.TextBox
        Me.txtRobotPosNo = New System.Windows.Forms.TextBox
        Me.lblCorrectionMethod = New System.Windows.Forms.Label
        Me.lblCorrectionFactor = New System.Windows.Forms.Label
        Me.lblToolNo = New System.Windows.Forms.Label
        Me.lblExtSpeed = New System.Windows.Forms.Label
        Me.lblPositionCount = New System.Windows.Forms.Label
        Me.lblRobotPosNo = New System.Windows.Forms.Label
        Me.dgvOriginal = New System.Windows.Forms.DataGridView
        Me.btnVariableRead = New System.Windows.Forms.Button
        Me.btnOrbitCorrection = New System.Windows.Forms.Button
        Me.tabOrbitCorrection = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.dgvPosOrbit = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvAreaOrbit = New System.Windows.Forms.DataGridView
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMoveParam = New System.Windows.Forms.TextBox
        Me.txtAreaDataNoW = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkJ8PosNoW = New System.Windows.Forms.CheckBox
        Me.chkJ7PosNoW = New System.Windows.Forms.CheckBox
        Me.lblAreaPosNo = New System.Windows.Forms.Label
        Me.txtJ8AreaNo = New System.Windows.Forms.TextBox
        Me.txtJ8PosNoW = New System.Windows.Forms.TextBox
        Me.txtJ7AreaNo = New System.Windows.Forms.TextBox
        Me.txtJ7PosNoW = New System.Windows.Forms.TextBox
        Me.txtAreaPosNoW = New System.Windows.Forms.TextBox
        Me.txtRobotPosNoW = New System.Windows.Forms.TextBox
        Me.lblRobotPosNoW = New System.Windows.Forms.Label
        Me.txtTriggerCount = New System.Windows.Forms.TextBox
        Me.lblTriggerCount = New System.Windows.Forms.Label
        Me.txtPositionCountW = New System.Windows.Forms.TextBox
        Me.lblPositionCountW = New System.Windows.Forms.Label
        Me.btnVariableWrite = New System.Windows.Forms.Button
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PosX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PosY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PosZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PosRX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PosRY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PosRZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FIG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Trigger = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SpdRate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Path = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtJ7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtJ8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaAngle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaJ7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaJ8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IONo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaFIG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaJ7W = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaJ8W = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SizeX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SizeY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SizeZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SizeAngle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SizeJ7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SizeJ8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IO_No = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbxConnection.SuspendLayout()
        Me.tabOrbit.SuspendLayout()
        Me.tabOriginal.SuspendLayout()
        CType(Me.dgvOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOrbitCorrection.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgvPosOrbit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAreaOrbit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbxConnection
        '
        Me.gbxConnection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxConnection.Controls.Add(Me.btnDisconnect)
        Me.gbxConnection.Controls.Add(Me.btnConnect)
        Me.gbxConnection.Controls.Add(Me.cmbParameter)
        Me.gbxConnection.Controls.Add(Me.lblParameter)
        Me.gbxConnection.Location = New System.Drawing.Point(12, 12)
        Me.gbxConnection.Name = "gbxConnection"
        Me.gbxConnection.Size = New System.Drawing.Size(520, 50)
        Me.gbxConnection.TabIndex = 0
        Me.gbxConnection.TabStop = False
        Me.gbxConnection.Text = "Connection"
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDisconnect.Enabled = False
        Me.btnDisconnect.Location = New System.Drawing.Point(410, 15)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(100, 23)
        Me.btnDisconnect.TabIndex = 3
        Me.btnDisconnect.Text = "&Disconnect"
        Me.btnDisconnect.UseVisualStyleBackColor = True
        '
        'btnConnect
        '
        Me.btnConnect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConnect.Location = New System.Drawing.Point(306, 15)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(100, 23)
        Me.btnConnect.TabIndex = 2
        Me.btnConnect.Text = "&Connect"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'cmbParameter
        '
        Me.cmbParameter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbParameter.FormattingEnabled = True
        Me.cmbParameter.Items.AddRange(New Object() {"eth:192.168.0.1", "com:1:38400:N:8:1"})
        Me.cmbParameter.Location = New System.Drawing.Point(91, 17)
        Me.cmbParameter.Name = "cmbParameter"
        Me.cmbParameter.Size = New System.Drawing.Size(209, 20)
        Me.cmbParameter.TabIndex = 1
        Me.cmbParameter.Text = "eth:192.168.0.1"
        '
        'lblParameter
        '
        Me.lblParameter.AutoSize = True
        Me.lblParameter.Location = New System.Drawing.Point(18, 20)
        Me.lblParameter.Name = "lblParameter"
        Me.lblParameter.Size = New System.Drawing.Size(67, 12)
        Me.lblParameter.TabIndex = 0
        Me.lblParameter.Text = "Parameter : "
        '
        'tabOrbit
        '
        Me.tabOrbit.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabOrbit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabOrbit.Controls.Add(Me.tabOriginal)
        Me.tabOrbit.Controls.Add(Me.tabOrbitCorrection)
        Me.tabOrbit.Enabled = False
        Me.tabOrbit.Location = New System.Drawing.Point(12, 69)
        Me.tabOrbit.Name = "tabOrbit"
        Me.tabOrbit.SelectedIndex = 0
        Me.tabOrbit.Size = New System.Drawing.Size(520, 392)
        Me.tabOrbit.TabIndex = 19
        '
        'tabOriginal
        '
        Me.tabOriginal.BackColor = System.Drawing.SystemColors.Control
        Me.tabOriginal.Controls.Add(Me.txtIONo)
        Me.tabOriginal.Controls.Add(Me.lblIONo)
        Me.tabOriginal.Controls.Add(Me.chkAreaDataNo)
        Me.tabOriginal.Controls.Add(Me.chkJ8PosNo)
        Me.tabOriginal.Controls.Add(Me.chkJ7PosNo)
        Me.tabOriginal.Controls.Add(Me.txtJ8PosNo)
        Me.tabOriginal.Controls.Add(Me.txtJ7PosNo)
        Me.tabOriginal.Controls.Add(Me.txtToolNo)
        Me.tabOriginal.Controls.Add(Me.txtExtSpeed)
        Me.tabOriginal.Controls.Add(Me.txtPositionCount)
        Me.tabOriginal.Controls.Add(Me.txtCorrectionMethod)
        Me.tabOriginal.Controls.Add(Me.txtCorrectionFactor)
        Me.tabOriginal.Controls.Add(Me.txtAreaDataNo)
        Me.tabOriginal.Controls.Add(Me.txtRobotPosNo)
        Me.tabOriginal.Controls.Add(Me.lblCorrectionMethod)
        Me.tabOriginal.Controls.Add(Me.lblCorrectionFactor)
        Me.tabOriginal.Controls.Add(Me.lblToolNo)
        Me.tabOriginal.Controls.Add(Me.lblExtSpeed)
        Me.tabOriginal.Controls.Add(Me.lblPositionCount)
        Me.tabOriginal.Controls.Add(Me.lblRobotPosNo)
        Me.tabOriginal.Controls.Add(Me.dgvOriginal)
        Me.tabOriginal.Controls.Add(Me.btnVariableRead)
        Me.tabOriginal.Controls.Add(Me.btnOrbitCorrection)
        Me.tabOriginal.Location = New System.Drawing.Point(4, 4)
        Me.tabOriginal.Name = "tabOriginal"
        Me.tabOriginal.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOriginal.Size = New System.Drawing.Size(512, 366)
        Me.tabOriginal.TabIndex = 0
        Me.tabOriginal.Text = "Orignal"
        '
        'txtIONo
        '
        Me.txtIONo.Location = New System.Drawing.Point(310, 60)
        Me.txtIONo.Name = "txtIONo"
        Me.txtIONo.Size = New System.Drawing.Size(80, 19)
        Me.txtIONo.TabIndex = 14
        Me.txtIONo.Text = "24"
        Me.txtIONo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblIONo
        '
        Me.lblIONo.AutoSize = True
        Me.lblIONo.Location = New System.Drawing.Point(209, 63)
        Me.lblIONo.Name = "lblIONo"
        Me.lblIONo.Size = New System.Drawing.Size(40, 12)
        Me.lblIONo.TabIndex = 19
        Me.lblIONo.Text = "I/O No"
        '
        'chkAreaDataNo
        '
        Me.chkAreaDataNo.AutoSize = True
        Me.chkAreaDataNo.Location = New System.Drawing.Point(16, 62)
        Me.chkAreaDataNo.Name = "chkAreaDataNo"
        Me.chkAreaDataNo.Size = New System.Drawing.Size(101, 16)
        Me.chkAreaDataNo.TabIndex = 6
        Me.chkAreaDataNo.Text = "AreaDataNo(P)"
        Me.chkAreaDataNo.UseVisualStyleBackColor = True
        '
        'chkJ8PosNo
        '
        Me.chkJ8PosNo.AutoSize = True
        Me.chkJ8PosNo.Location = New System.Drawing.Point(16, 112)
        Me.chkJ8PosNo.Name = "chkJ8PosNo"
        Me.chkJ8PosNo.Size = New System.Drawing.Size(89, 16)
        Me.chkJ8PosNo.TabIndex = 10
        Me.chkJ8PosNo.Text = "J8 PosNo(F)"
        Me.chkJ8PosNo.UseVisualStyleBackColor = True
        '
        'chkJ7PosNo
        '
        Me.chkJ7PosNo.AutoSize = True
        Me.chkJ7PosNo.Location = New System.Drawing.Point(16, 86)
        Me.chkJ7PosNo.Name = "chkJ7PosNo"
        Me.chkJ7PosNo.Size = New System.Drawing.Size(89, 16)
        Me.chkJ7PosNo.TabIndex = 8
        Me.chkJ7PosNo.Text = "J7 PosNo(F)"
        Me.chkJ7PosNo.UseVisualStyleBackColor = True
        '
        'txtJ8PosNo
        '
        Me.txtJ8PosNo.Enabled = False
        Me.txtJ8PosNo.Location = New System.Drawing.Point(123, 110)
        Me.txtJ8PosNo.Name = "txtJ8PosNo"
        Me.txtJ8PosNo.Size = New System.Drawing.Size(80, 19)
        Me.txtJ8PosNo.TabIndex = 11
        Me.txtJ8PosNo.Text = "0"
        Me.txtJ8PosNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ7PosNo
        '
        Me.txtJ7PosNo.Enabled = False
        Me.txtJ7PosNo.Location = New System.Drawing.Point(123, 84)
        Me.txtJ7PosNo.Name = "txtJ7PosNo"
        Me.txtJ7PosNo.Size = New System.Drawing.Size(80, 19)
        Me.txtJ7PosNo.TabIndex = 9
        Me.txtJ7PosNo.Text = "0"
        Me.txtJ7PosNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtToolNo
        '
        Me.txtToolNo.Location = New System.Drawing.Point(310, 35)
        Me.txtToolNo.Name = "txtToolNo"
        Me.txtToolNo.Size = New System.Drawing.Size(80, 19)
        Me.txtToolNo.TabIndex = 13
        Me.txtToolNo.Text = "0"
        Me.txtToolNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExtSpeed
        '
        Me.txtExtSpeed.Location = New System.Drawing.Point(310, 10)
        Me.txtExtSpeed.Name = "txtExtSpeed"
        Me.txtExtSpeed.Size = New System.Drawing.Size(80, 19)
        Me.txtExtSpeed.TabIndex = 12
        Me.txtExtSpeed.Text = "100"
        Me.txtExtSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPositionCount
        '
        Me.txtPositionCount.Location = New System.Drawing.Point(123, 10)
        Me.txtPositionCount.Name = "txtPositionCount"
        Me.txtPositionCount.Size = New System.Drawing.Size(80, 19)
        Me.txtPositionCount.TabIndex = 4
        Me.txtPositionCount.Text = "1"
        Me.txtPositionCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCorrectionMethod
        '
        Me.txtCorrectionMethod.Location = New System.Drawing.Point(310, 110)
        Me.txtCorrectionMethod.Name = "txtCorrectionMethod"
        Me.txtCorrectionMethod.Size = New System.Drawing.Size(80, 19)
        Me.txtCorrectionMethod.TabIndex = 16
        Me.txtCorrectionMethod.Text = "1"
        Me.txtCorrectionMethod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCorrectionFactor
        '
        Me.txtCorrectionFactor.Location = New System.Drawing.Point(310, 84)
        Me.txtCorrectionFactor.Name = "txtCorrectionFactor"
        Me.txtCorrectionFactor.Size = New System.Drawing.Size(80, 19)
        Me.txtCorrectionFactor.TabIndex = 15
        Me.txtCorrectionFactor.Text = "0.7"
        Me.txtCorrectionFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAreaDataNo
        '
        Me.txtAreaDataNo.Enabled = False
        Me.txtAreaDataNo.Location = New System.Drawing.Point(123, 60)
        Me.txtAreaDataNo.Name = "txtAreaDataNo"
        Me.txtAreaDataNo.Size = New System.Drawing.Size(80, 19)
        Me.txtAreaDataNo.TabIndex = 7
        Me.txtAreaDataNo.Text = "0"
        Me.txtAreaDataNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRobotPosNo
        '
        Me.txtRobotPosNo.Location = New System.Drawing.Point(123, 35)
        Me.txtRobotPosNo.Name = "txtRobotPosNo"
        Me.txtRobotPosNo.Size = New System.Drawing.Size(80, 19)
        Me.txtRobotPosNo.TabIndex = 5
        Me.txtRobotPosNo.Text = "0"
        Me.txtRobotPosNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCorrectionMethod
        '
        Me.lblCorrectionMethod.AutoSize = True
        Me.lblCorrectionMethod.Location = New System.Drawing.Point(209, 113)
        Me.lblCorrectionMethod.Name = "lblCorrectionMethod"
        Me.lblCorrectionMethod.Size = New System.Drawing.Size(95, 12)
        Me.lblCorrectionMethod.TabIndex = 3
        Me.lblCorrectionMethod.Text = "CorrectionMethod"
        '
        'lblCorrectionFactor
        '
        Me.lblCorrectionFactor.AutoSize = True
        Me.lblCorrectionFactor.Location = New System.Drawing.Point(209, 87)
        Me.lblCorrectionFactor.Name = "lblCorrectionFactor"
        Me.lblCorrectionFactor.Size = New System.Drawing.Size(91, 12)
        Me.lblCorrectionFactor.TabIndex = 3
        Me.lblCorrectionFactor.Text = "CorrectionFactor"
        '
        'lblToolNo
        '
        Me.lblToolNo.AutoSize = True
        Me.lblToolNo.Location = New System.Drawing.Point(209, 38)
        Me.lblToolNo.Name = "lblToolNo"
        Me.lblToolNo.Size = New System.Drawing.Size(41, 12)
        Me.lblToolNo.TabIndex = 3
        Me.lblToolNo.Text = "ToolNo"
        '
        'lblExtSpeed
        '
        Me.lblExtSpeed.AutoSize = True
        Me.lblExtSpeed.Location = New System.Drawing.Point(209, 13)
        Me.lblExtSpeed.Name = "lblExtSpeed"
        Me.lblExtSpeed.Size = New System.Drawing.Size(53, 12)
        Me.lblExtSpeed.TabIndex = 3
        Me.lblExtSpeed.Text = "ExtSpeed"
        '
        'lblPositionCount
        '
        Me.lblPositionCount.AutoSize = True
        Me.lblPositionCount.Location = New System.Drawing.Point(14, 13)
        Me.lblPositionCount.Name = "lblPositionCount"
        Me.lblPositionCount.Size = New System.Drawing.Size(76, 12)
        Me.lblPositionCount.TabIndex = 3
        Me.lblPositionCount.Text = "PositionCount"
        '
        'lblRobotPosNo
        '
        Me.lblRobotPosNo.AutoSize = True
        Me.lblRobotPosNo.Location = New System.Drawing.Point(13, 38)
        Me.lblRobotPosNo.Name = "lblRobotPosNo"
        Me.lblRobotPosNo.Size = New System.Drawing.Size(83, 12)
        Me.lblRobotPosNo.TabIndex = 3
        Me.lblRobotPosNo.Text = "RobotPosNo(P)"
        '
        'dgvOriginal
        '
        Me.dgvOriginal.AllowUserToAddRows = False
        Me.dgvOriginal.AllowUserToDeleteRows = False
        Me.dgvOriginal.AllowUserToResizeRows = False
        Me.dgvOriginal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvOriginal.ColumnHeadersHeight = 30
        Me.dgvOriginal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvOriginal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.PosX, Me.PosY, Me.PosZ, Me.PosRX, Me.PosRY, Me.PosRZ, Me.FIG, Me.Trigger, Me.SpdRate, Me.Path, Me.ExtJ7, Me.ExtJ8, Me.ToolNum, Me.AreaX, Me.AreaY, Me.AreaZ, Me.AreaAngle, Me.AreaJ7, Me.AreaJ8, Me.IONo})
        Me.dgvOriginal.Location = New System.Drawing.Point(0, 135)
        Me.dgvOriginal.MultiSelect = False
        Me.dgvOriginal.Name = "dgvOriginal"
        Me.dgvOriginal.RowHeadersVisible = False
        Me.dgvOriginal.RowTemplate.Height = 21
        Me.dgvOriginal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvOriginal.Size = New System.Drawing.Size(512, 231)
        Me.dgvOriginal.TabIndex = 18
        '
        'btnVariableRead
        '
        Me.btnVariableRead.Location = New System.Drawing.Point(406, 63)
        Me.btnVariableRead.Name = "btnVariableRead"
        Me.btnVariableRead.Size = New System.Drawing.Size(100, 30)
        Me.btnVariableRead.TabIndex = 17
        Me.btnVariableRead.Text = "Variable Read"
        Me.btnVariableRead.UseVisualStyleBackColor = True
        '
        'btnOrbitCorrection
        '
        Me.btnOrbitCorrection.Enabled = False
        Me.btnOrbitCorrection.Location = New System.Drawing.Point(406, 99)
        Me.btnOrbitCorrection.Name = "btnOrbitCorrection"
        Me.btnOrbitCorrection.Size = New System.Drawing.Size(100, 30)
        Me.btnOrbitCorrection.TabIndex = 18
        Me.btnOrbitCorrection.Text = "Orbit Correction"
        Me.btnOrbitCorrection.UseVisualStyleBackColor = True
        '
        'tabOrbitCorrection
        '
        Me.tabOrbitCorrection.BackColor = System.Drawing.SystemColors.Control
        Me.tabOrbitCorrection.Controls.Add(Me.Label4)
        Me.tabOrbitCorrection.Controls.Add(Me.Label3)
        Me.tabOrbitCorrection.Controls.Add(Me.SplitContainer1)
        Me.tabOrbitCorrection.Controls.Add(Me.Label2)
        Me.tabOrbitCorrection.Controls.Add(Me.txtMoveParam)
        Me.tabOrbitCorrection.Controls.Add(Me.txtAreaDataNoW)
        Me.tabOrbitCorrection.Controls.Add(Me.Label1)
        Me.tabOrbitCorrection.Controls.Add(Me.chkJ8PosNoW)
        Me.tabOrbitCorrection.Controls.Add(Me.chkJ7PosNoW)
        Me.tabOrbitCorrection.Controls.Add(Me.lblAreaPosNo)
        Me.tabOrbitCorrection.Controls.Add(Me.txtJ8AreaNo)
        Me.tabOrbitCorrection.Controls.Add(Me.txtJ8PosNoW)
        Me.tabOrbitCorrection.Controls.Add(Me.txtJ7AreaNo)
        Me.tabOrbitCorrection.Controls.Add(Me.txtJ7PosNoW)
        Me.tabOrbitCorrection.Controls.Add(Me.txtAreaPosNoW)
        Me.tabOrbitCorrection.Controls.Add(Me.txtRobotPosNoW)
        Me.tabOrbitCorrection.Controls.Add(Me.lblRobotPosNoW)
        Me.tabOrbitCorrection.Controls.Add(Me.txtTriggerCount)
        Me.tabOrbitCorrection.Controls.Add(Me.lblTriggerCount)
        Me.tabOrbitCorrection.Controls.Add(Me.txtPositionCountW)
        Me.tabOrbitCorrection.Controls.Add(Me.lblPositionCountW)
        Me.tabOrbitCorrection.Controls.Add(Me.btnVariableWrite)
        Me.tabOrbitCorrection.Location = New System.Drawing.Point(4, 4)
        Me.tabOrbitCorrection.Name = "tabOrbitCorrection"
        Me.tabOrbitCorrection.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOrbitCorrection.Size = New System.Drawing.Size(512, 366)
        Me.tabOrbitCorrection.TabIndex = 1
        Me.tabOrbitCorrection.Text = "Orbit Correction"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(213, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 12)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "J8 AreaNo(F)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(213, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 12)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "J7 AreaNo(F)"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 135)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvPosOrbit)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvAreaOrbit)
        Me.SplitContainer1.Size = New System.Drawing.Size(506, 228)
        Me.SplitContainer1.SplitterDistance = 114
        Me.SplitContainer1.TabIndex = 0
        '
        'dgvPosOrbit
        '
        Me.dgvPosOrbit.AllowUserToAddRows = False
        Me.dgvPosOrbit.AllowUserToDeleteRows = False
        Me.dgvPosOrbit.AllowUserToResizeRows = False
        Me.dgvPosOrbit.ColumnHeadersHeight = 30
        Me.dgvPosOrbit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvPosOrbit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.dgvPosOrbit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPosOrbit.Location = New System.Drawing.Point(0, 0)
        Me.dgvPosOrbit.MultiSelect = False
        Me.dgvPosOrbit.Name = "dgvPosOrbit"
        Me.dgvPosOrbit.ReadOnly = True
        Me.dgvPosOrbit.RowHeadersVisible = False
        Me.dgvPosOrbit.RowTemplate.Height = 21
        Me.dgvPosOrbit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvPosOrbit.Size = New System.Drawing.Size(506, 114)
        Me.dgvPosOrbit.TabIndex = 31
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn1.HeaderText = "No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 44
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "PosX"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "PosY"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.HeaderText = "PosZ"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.HeaderText = "PosRX"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.HeaderText = "PosRY"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn7.HeaderText = "PosRZ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn8.HeaderText = "FIG"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 29
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn9.HeaderText = "SpeedRate"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 66
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn10.HeaderText = "PathMode"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.ToolTipText = "0:@P 1:@0 2:@E"
        Me.DataGridViewTextBoxColumn10.Width = 61
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn11.HeaderText = "PosJ7"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn12.HeaderText = "PosJ8"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tool"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Width = 33
        '
        'dgvAreaOrbit
        '
        Me.dgvAreaOrbit.AllowUserToAddRows = False
        Me.dgvAreaOrbit.AllowUserToDeleteRows = False
        Me.dgvAreaOrbit.AllowUserToResizeRows = False
        Me.dgvAreaOrbit.ColumnHeadersHeight = 30
        Me.dgvAreaOrbit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvAreaOrbit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.AreaFIG, Me.AreaJ7W, Me.AreaJ8W, Me.SizeX, Me.SizeY, Me.SizeZ, Me.SizeAngle, Me.SizeJ7, Me.SizeJ8, Me.IO_No})
        Me.dgvAreaOrbit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAreaOrbit.Location = New System.Drawing.Point(0, 0)
        Me.dgvAreaOrbit.MultiSelect = False
        Me.dgvAreaOrbit.Name = "dgvAreaOrbit"
        Me.dgvAreaOrbit.ReadOnly = True
        Me.dgvAreaOrbit.RowHeadersVisible = False
        Me.dgvAreaOrbit.RowTemplate.Height = 21
        Me.dgvAreaOrbit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvAreaOrbit.Size = New System.Drawing.Size(506, 110)
        Me.dgvAreaOrbit.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 12)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "MoveParamNo(P)"
        '
        'txtMoveParam
        '
        Me.txtMoveParam.Location = New System.Drawing.Point(123, 60)
        Me.txtMoveParam.Name = "txtMoveParam"
        Me.txtMoveParam.Size = New System.Drawing.Size(80, 19)
        Me.txtMoveParam.TabIndex = 21
        Me.txtMoveParam.Text = "0"
        Me.txtMoveParam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAreaDataNoW
        '
        Me.txtAreaDataNoW.Enabled = False
        Me.txtAreaDataNoW.Location = New System.Drawing.Point(310, 60)
        Me.txtAreaDataNoW.Name = "txtAreaDataNoW"
        Me.txtAreaDataNoW.Size = New System.Drawing.Size(80, 19)
        Me.txtAreaDataNoW.TabIndex = 27
        Me.txtAreaDataNoW.Text = "0"
        Me.txtAreaDataNoW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(213, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 12)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "AreaDataNo(P)"
        '
        'chkJ8PosNoW
        '
        Me.chkJ8PosNoW.AutoSize = True
        Me.chkJ8PosNoW.Location = New System.Drawing.Point(16, 112)
        Me.chkJ8PosNoW.Name = "chkJ8PosNoW"
        Me.chkJ8PosNoW.Size = New System.Drawing.Size(89, 16)
        Me.chkJ8PosNoW.TabIndex = 24
        Me.chkJ8PosNoW.Text = "J8 PosNo(F)"
        Me.chkJ8PosNoW.UseVisualStyleBackColor = True
        '
        'chkJ7PosNoW
        '
        Me.chkJ7PosNoW.AutoSize = True
        Me.chkJ7PosNoW.Location = New System.Drawing.Point(16, 87)
        Me.chkJ7PosNoW.Name = "chkJ7PosNoW"
        Me.chkJ7PosNoW.Size = New System.Drawing.Size(89, 16)
        Me.chkJ7PosNoW.TabIndex = 22
        Me.chkJ7PosNoW.Text = "J7 PosNo(F)"
        Me.chkJ7PosNoW.UseVisualStyleBackColor = True
        '
        'lblAreaPosNo
        '
        Me.lblAreaPosNo.AutoSize = True
        Me.lblAreaPosNo.Location = New System.Drawing.Point(213, 38)
        Me.lblAreaPosNo.Name = "lblAreaPosNo"
        Me.lblAreaPosNo.Size = New System.Drawing.Size(77, 12)
        Me.lblAreaPosNo.TabIndex = 13
        Me.lblAreaPosNo.Text = "AreaPosNo(P)"
        '
        'txtJ8AreaNo
        '
        Me.txtJ8AreaNo.Enabled = False
        Me.txtJ8AreaNo.Location = New System.Drawing.Point(310, 110)
        Me.txtJ8AreaNo.Name = "txtJ8AreaNo"
        Me.txtJ8AreaNo.Size = New System.Drawing.Size(80, 19)
        Me.txtJ8AreaNo.TabIndex = 29
        Me.txtJ8AreaNo.Text = "0"
        Me.txtJ8AreaNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ8PosNoW
        '
        Me.txtJ8PosNoW.Enabled = False
        Me.txtJ8PosNoW.Location = New System.Drawing.Point(123, 110)
        Me.txtJ8PosNoW.Name = "txtJ8PosNoW"
        Me.txtJ8PosNoW.Size = New System.Drawing.Size(80, 19)
        Me.txtJ8PosNoW.TabIndex = 25
        Me.txtJ8PosNoW.Text = "0"
        Me.txtJ8PosNoW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ7AreaNo
        '
        Me.txtJ7AreaNo.Enabled = False
        Me.txtJ7AreaNo.Location = New System.Drawing.Point(310, 85)
        Me.txtJ7AreaNo.Name = "txtJ7AreaNo"
        Me.txtJ7AreaNo.Size = New System.Drawing.Size(80, 19)
        Me.txtJ7AreaNo.TabIndex = 28
        Me.txtJ7AreaNo.Text = "0"
        Me.txtJ7AreaNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ7PosNoW
        '
        Me.txtJ7PosNoW.Enabled = False
        Me.txtJ7PosNoW.Location = New System.Drawing.Point(123, 85)
        Me.txtJ7PosNoW.Name = "txtJ7PosNoW"
        Me.txtJ7PosNoW.Size = New System.Drawing.Size(80, 19)
        Me.txtJ7PosNoW.TabIndex = 23
        Me.txtJ7PosNoW.Text = "0"
        Me.txtJ7PosNoW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAreaPosNoW
        '
        Me.txtAreaPosNoW.Enabled = False
        Me.txtAreaPosNoW.Location = New System.Drawing.Point(310, 35)
        Me.txtAreaPosNoW.Name = "txtAreaPosNoW"
        Me.txtAreaPosNoW.Size = New System.Drawing.Size(80, 19)
        Me.txtAreaPosNoW.TabIndex = 26
        Me.txtAreaPosNoW.Text = "0"
        Me.txtAreaPosNoW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRobotPosNoW
        '
        Me.txtRobotPosNoW.Location = New System.Drawing.Point(123, 35)
        Me.txtRobotPosNoW.Name = "txtRobotPosNoW"
        Me.txtRobotPosNoW.Size = New System.Drawing.Size(80, 19)
        Me.txtRobotPosNoW.TabIndex = 20
        Me.txtRobotPosNoW.Text = "0"
        Me.txtRobotPosNoW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRobotPosNoW
        '
        Me.lblRobotPosNoW.AutoSize = True
        Me.lblRobotPosNoW.Location = New System.Drawing.Point(14, 38)
        Me.lblRobotPosNoW.Name = "lblRobotPosNoW"
        Me.lblRobotPosNoW.Size = New System.Drawing.Size(83, 12)
        Me.lblRobotPosNoW.TabIndex = 8
        Me.lblRobotPosNoW.Text = "RobotPosNo(P)"
        '
        'txtTriggerCount
        '
        Me.txtTriggerCount.Location = New System.Drawing.Point(310, 10)
        Me.txtTriggerCount.Name = "txtTriggerCount"
        Me.txtTriggerCount.ReadOnly = True
        Me.txtTriggerCount.Size = New System.Drawing.Size(80, 19)
        Me.txtTriggerCount.TabIndex = 0
        Me.txtTriggerCount.Text = "0"
        Me.txtTriggerCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTriggerCount
        '
        Me.lblTriggerCount.AutoSize = True
        Me.lblTriggerCount.Location = New System.Drawing.Point(213, 13)
        Me.lblTriggerCount.Name = "lblTriggerCount"
        Me.lblTriggerCount.Size = New System.Drawing.Size(71, 12)
        Me.lblTriggerCount.TabIndex = 6
        Me.lblTriggerCount.Text = "TriggerCount"
        '
        'txtPositionCountW
        '
        Me.txtPositionCountW.Location = New System.Drawing.Point(123, 10)
        Me.txtPositionCountW.Name = "txtPositionCountW"
        Me.txtPositionCountW.ReadOnly = True
        Me.txtPositionCountW.Size = New System.Drawing.Size(80, 19)
        Me.txtPositionCountW.TabIndex = 0
        Me.txtPositionCountW.Text = "0"
        Me.txtPositionCountW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPositionCountW
        '
        Me.lblPositionCountW.AutoSize = True
        Me.lblPositionCountW.Location = New System.Drawing.Point(14, 13)
        Me.lblPositionCountW.Name = "lblPositionCountW"
        Me.lblPositionCountW.Size = New System.Drawing.Size(76, 12)
        Me.lblPositionCountW.TabIndex = 6
        Me.lblPositionCountW.Text = "PositionCount"
        '
        'btnVariableWrite
        '
        Me.btnVariableWrite.Location = New System.Drawing.Point(406, 99)
        Me.btnVariableWrite.Name = "btnVariableWrite"
        Me.btnVariableWrite.Size = New System.Drawing.Size(100, 30)
        Me.btnVariableWrite.TabIndex = 30
        Me.btnVariableWrite.Text = "Variable Write"
        Me.btnVariableWrite.UseVisualStyleBackColor = True
        '
        'No
        '
        Me.No.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        Me.No.DefaultCellStyle = DataGridViewCellStyle13
        Me.No.HeaderText = "No"
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.No.Width = 44
        '
        'PosX
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PosX.DefaultCellStyle = DataGridViewCellStyle14
        Me.PosX.HeaderText = "PosX"
        Me.PosX.Name = "PosX"
        Me.PosX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PosY
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PosY.DefaultCellStyle = DataGridViewCellStyle15
        Me.PosY.HeaderText = "PosY"
        Me.PosY.Name = "PosY"
        Me.PosY.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PosZ
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PosZ.DefaultCellStyle = DataGridViewCellStyle16
        Me.PosZ.HeaderText = "PosZ"
        Me.PosZ.Name = "PosZ"
        Me.PosZ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PosRX
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PosRX.DefaultCellStyle = DataGridViewCellStyle17
        Me.PosRX.HeaderText = "PosRX"
        Me.PosRX.Name = "PosRX"
        Me.PosRX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PosRY
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PosRY.DefaultCellStyle = DataGridViewCellStyle18
        Me.PosRY.HeaderText = "PosRY"
        Me.PosRY.Name = "PosRY"
        Me.PosRY.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PosRZ
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PosRZ.DefaultCellStyle = DataGridViewCellStyle19
        Me.PosRZ.HeaderText = "PosRZ"
        Me.PosRZ.Name = "PosRZ"
        Me.PosRZ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FIG
        '
        Me.FIG.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FIG.DefaultCellStyle = DataGridViewCellStyle20
        Me.FIG.HeaderText = "FIG"
        Me.FIG.MaxInputLength = 2
        Me.FIG.Name = "FIG"
        Me.FIG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FIG.Width = 29
        '
        'Trigger
        '
        Me.Trigger.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Trigger.HeaderText = "Trigger"
        Me.Trigger.Name = "Trigger"
        Me.Trigger.Width = 47
        '
        'SpdRate
        '
        Me.SpdRate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SpdRate.DefaultCellStyle = DataGridViewCellStyle22
        Me.SpdRate.HeaderText = "SpeedRate"
        Me.SpdRate.Name = "SpdRate"
        Me.SpdRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SpdRate.Width = 66
        '
        'Path
        '
        Me.Path.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Path.DefaultCellStyle = DataGridViewCellStyle23
        Me.Path.HeaderText = "PathMode"
        Me.Path.MaxInputLength = 1
        Me.Path.Name = "Path"
        Me.Path.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Path.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Path.ToolTipText = "0:@P 1:@0 2:@E"
        Me.Path.Width = 61
        '
        'ExtJ7
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ExtJ7.DefaultCellStyle = DataGridViewCellStyle24
        Me.ExtJ7.HeaderText = "PosJ7"
        Me.ExtJ7.Name = "ExtJ7"
        Me.ExtJ7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ExtJ8
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ExtJ8.DefaultCellStyle = DataGridViewCellStyle25
        Me.ExtJ8.HeaderText = "PosJ8"
        Me.ExtJ8.Name = "ExtJ8"
        Me.ExtJ8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ToolNum
        '
        Me.ToolNum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        Me.ToolNum.DefaultCellStyle = DataGridViewCellStyle26
        Me.ToolNum.HeaderText = "Tool"
        Me.ToolNum.MaxInputLength = 2
        Me.ToolNum.Name = "ToolNum"
        Me.ToolNum.ReadOnly = True
        Me.ToolNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToolNum.Width = 33
        '
        'AreaX
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaX.DefaultCellStyle = DataGridViewCellStyle27
        Me.AreaX.HeaderText = "AreaX"
        Me.AreaX.Name = "AreaX"
        '
        'AreaY
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaY.DefaultCellStyle = DataGridViewCellStyle28
        Me.AreaY.HeaderText = "AreaY"
        Me.AreaY.Name = "AreaY"
        '
        'AreaZ
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaZ.DefaultCellStyle = DataGridViewCellStyle29
        Me.AreaZ.HeaderText = "AreaZ"
        Me.AreaZ.Name = "AreaZ"
        '
        'AreaAngle
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaAngle.DefaultCellStyle = DataGridViewCellStyle30
        Me.AreaAngle.HeaderText = "AreaAngle"
        Me.AreaAngle.Name = "AreaAngle"
        '
        'AreaJ7
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaJ7.DefaultCellStyle = DataGridViewCellStyle31
        Me.AreaJ7.HeaderText = "AreaJ7"
        Me.AreaJ7.Name = "AreaJ7"
        '
        'AreaJ8
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaJ8.DefaultCellStyle = DataGridViewCellStyle32
        Me.AreaJ8.HeaderText = "AreaJ8"
        Me.AreaJ8.Name = "AreaJ8"
        '
        'IONo
        '
        Me.IONo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.IONo.DefaultCellStyle = DataGridViewCellStyle33
        Me.IONo.HeaderText = "I/O No"
        Me.IONo.Name = "IONo"
        Me.IONo.Width = 48
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn14.HeaderText = "No"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn14.Width = 44
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn15.HeaderText = "AreaX"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn16.HeaderText = "AreaY"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn17.HeaderText = "AreaZ"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn18.HeaderText = "AreaRX"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn19.HeaderText = "AreaRY"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn20.HeaderText = "AreaRZ"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'AreaFIG
        '
        Me.AreaFIG.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AreaFIG.DefaultCellStyle = DataGridViewCellStyle41
        Me.AreaFIG.HeaderText = "FIG"
        Me.AreaFIG.MaxInputLength = 2
        Me.AreaFIG.Name = "AreaFIG"
        Me.AreaFIG.ReadOnly = True
        Me.AreaFIG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AreaFIG.Width = 29
        '
        'AreaJ7W
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaJ7W.DefaultCellStyle = DataGridViewCellStyle42
        Me.AreaJ7W.HeaderText = "AreaJ7"
        Me.AreaJ7W.Name = "AreaJ7W"
        Me.AreaJ7W.ReadOnly = True
        '
        'AreaJ8W
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AreaJ8W.DefaultCellStyle = DataGridViewCellStyle43
        Me.AreaJ8W.HeaderText = "AreaJ8"
        Me.AreaJ8W.Name = "AreaJ8W"
        Me.AreaJ8W.ReadOnly = True
        '
        'SizeX
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SizeX.DefaultCellStyle = DataGridViewCellStyle44
        Me.SizeX.HeaderText = "SizeX"
        Me.SizeX.Name = "SizeX"
        Me.SizeX.ReadOnly = True
        '
        'SizeY
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SizeY.DefaultCellStyle = DataGridViewCellStyle45
        Me.SizeY.HeaderText = "SizeY"
        Me.SizeY.Name = "SizeY"
        Me.SizeY.ReadOnly = True
        '
        'SizeZ
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SizeZ.DefaultCellStyle = DataGridViewCellStyle46
        Me.SizeZ.HeaderText = "SizeZ"
        Me.SizeZ.Name = "SizeZ"
        Me.SizeZ.ReadOnly = True
        '
        'SizeAngle
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SizeAngle.DefaultCellStyle = DataGridViewCellStyle47
        Me.SizeAngle.HeaderText = "SizeAngle"
        Me.SizeAngle.Name = "SizeAngle"
        Me.SizeAngle.ReadOnly = True
        '
        'SizeJ7
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SizeJ7.DefaultCellStyle = DataGridViewCellStyle48
        Me.SizeJ7.HeaderText = "SizeJ7"
        Me.SizeJ7.Name = "SizeJ7"
        Me.SizeJ7.ReadOnly = True
        '
        'SizeJ8
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SizeJ8.DefaultCellStyle = DataGridViewCellStyle49
        Me.SizeJ8.HeaderText = "SizeJ8"
        Me.SizeJ8.Name = "SizeJ8"
        Me.SizeJ8.ReadOnly = True
        '
        'IO_No
        '
        Me.IO_No.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.IO_No.DefaultCellStyle = DataGridViewCellStyle50
        Me.IO_No.HeaderText = "I/O No"
        Me.IO_No.Name = "IO_No"
        Me.IO_No.ReadOnly = True
        Me.IO_No.Width = 48
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 473)
        Me.Controls.Add(Me.tabOrbit)
        Me.Controls.Add(Me.gbxConnection)
        Me.MinimumSize = New System.Drawing.Size(560, 510)
        Me.Name = "frmMain"
        Me.Text = "OrbitGen Sample"
        Me.gbxConnection.ResumeLayout(False)
        Me.gbxConnection.PerformLayout()
        Me.tabOrbit.ResumeLayout(False)
        Me.tabOriginal.ResumeLayout(False)
        Me.tabOriginal.PerformLayout()
        CType(Me.dgvOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOrbitCorrection.ResumeLayout(False)
        Me.tabOrbitCorrection.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgvPosOrbit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAreaOrbit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
