<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditMacroFunc
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rbMacroKey = New System.Windows.Forms.RadioButton()
        Me.rbFunctionKey = New System.Windows.Forms.RadioButton()
        Me.pnlMacro = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboMacroType = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboKey4 = New System.Windows.Forms.ComboBox()
        Me.cboKey3 = New System.Windows.Forms.ComboBox()
        Me.cboKey2 = New System.Windows.Forms.ComboBox()
        Me.cboKey1 = New System.Windows.Forms.ComboBox()
        Me.cboKey0 = New System.Windows.Forms.ComboBox()
        Me.pnlFunction = New System.Windows.Forms.Panel()
        Me.cboFunc2Param = New System.Windows.Forms.ComboBox()
        Me.cboFunc0Param = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboFunc2 = New System.Windows.Forms.ComboBox()
        Me.cboFunc0 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkBreak2 = New System.Windows.Forms.CheckBox()
        Me.chkBreak1 = New System.Windows.Forms.CheckBox()
        Me.chkBreak0 = New System.Windows.Forms.CheckBox()
        Me.chkMake2 = New System.Windows.Forms.CheckBox()
        Me.chkMake0 = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbEdit = New System.Windows.Forms.GroupBox()
        Me.pnlNumlockShift = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboNumlockShiftOnKey = New System.Windows.Forms.ComboBox()
        Me.cboNumlockShiftOffKey = New System.Windows.Forms.ComboBox()
        Me.pnlNormal = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkPS2Set12NotTypematic = New System.Windows.Forms.CheckBox()
        Me.chkPS2Set12E0 = New System.Windows.Forms.CheckBox()
        Me.chkPS2Set12ShiftNumlock = New System.Windows.Forms.CheckBox()
        Me.gpUSB = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.rbPageC = New System.Windows.Forms.RadioButton()
        Me.rbPage1 = New System.Windows.Forms.RadioButton()
        Me.rbPage7 = New System.Windows.Forms.RadioButton()
        Me.rbNormalKey = New System.Windows.Forms.RadioButton()
        Me.rbNumlockShift = New System.Windows.Forms.RadioButton()
        Me.numPS2Set1 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numPS2Set2 = New System.Windows.Forms.NumericUpDown()
        Me.chkPS2Set3E0 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numPS2Set3 = New System.Windows.Forms.NumericUpDown()
        Me.numUSBCodeHigh = New System.Windows.Forms.NumericUpDown()
        Me.numUSBCodeLow = New System.Windows.Forms.NumericUpDown()
        Me.pnlMacro.SuspendLayout()
        Me.pnlFunction.SuspendLayout()
        Me.gbEdit.SuspendLayout()
        Me.pnlNumlockShift.SuspendLayout()
        Me.pnlNormal.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gpUSB.SuspendLayout()
        CType(Me.numPS2Set1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPS2Set2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPS2Set3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUSBCodeHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUSBCodeLow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rbMacroKey
        '
        Me.rbMacroKey.AutoSize = True
        Me.rbMacroKey.Location = New System.Drawing.Point(48, 48)
        Me.rbMacroKey.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbMacroKey.Name = "rbMacroKey"
        Me.rbMacroKey.Size = New System.Drawing.Size(108, 24)
        Me.rbMacroKey.TabIndex = 254
        Me.rbMacroKey.TabStop = True
        Me.rbMacroKey.Text = "Macro Key"
        Me.rbMacroKey.UseVisualStyleBackColor = True
        '
        'rbFunctionKey
        '
        Me.rbFunctionKey.AutoSize = True
        Me.rbFunctionKey.Location = New System.Drawing.Point(48, 83)
        Me.rbFunctionKey.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbFunctionKey.Name = "rbFunctionKey"
        Me.rbFunctionKey.Size = New System.Drawing.Size(126, 24)
        Me.rbFunctionKey.TabIndex = 255
        Me.rbFunctionKey.TabStop = True
        Me.rbFunctionKey.Text = "Function Key"
        Me.rbFunctionKey.UseVisualStyleBackColor = True
        '
        'pnlMacro
        '
        Me.pnlMacro.Controls.Add(Me.Label15)
        Me.pnlMacro.Controls.Add(Me.cboMacroType)
        Me.pnlMacro.Controls.Add(Me.Label8)
        Me.pnlMacro.Controls.Add(Me.Label7)
        Me.pnlMacro.Controls.Add(Me.Label6)
        Me.pnlMacro.Controls.Add(Me.Label5)
        Me.pnlMacro.Controls.Add(Me.Label4)
        Me.pnlMacro.Controls.Add(Me.cboKey4)
        Me.pnlMacro.Controls.Add(Me.cboKey3)
        Me.pnlMacro.Controls.Add(Me.cboKey2)
        Me.pnlMacro.Controls.Add(Me.cboKey1)
        Me.pnlMacro.Controls.Add(Me.cboKey0)
        Me.pnlMacro.Location = New System.Drawing.Point(12, 20)
        Me.pnlMacro.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlMacro.Name = "pnlMacro"
        Me.pnlMacro.Size = New System.Drawing.Size(1023, 148)
        Me.pnlMacro.TabIndex = 256
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 15)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 20)
        Me.Label15.TabIndex = 265
        Me.Label15.Text = "Type"
        '
        'cboMacroType
        '
        Me.cboMacroType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMacroType.FormattingEnabled = True
        Me.cboMacroType.Items.AddRange(New Object() {"Make All Break All", "Sequential at Press", "Sequential at Release"})
        Me.cboMacroType.Location = New System.Drawing.Point(8, 54)
        Me.cboMacroType.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboMacroType.Name = "cboMacroType"
        Me.cboMacroType.Size = New System.Drawing.Size(180, 28)
        Me.cboMacroType.TabIndex = 264
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(848, 15)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 20)
        Me.Label8.TabIndex = 263
        Me.Label8.Text = "Key 4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(682, 15)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 20)
        Me.Label7.TabIndex = 262
        Me.Label7.Text = "Key 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(522, 15)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 20)
        Me.Label6.TabIndex = 261
        Me.Label6.Text = "Key 2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(357, 15)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 20)
        Me.Label5.TabIndex = 260
        Me.Label5.Text = "Key 1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(194, 15)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 20)
        Me.Label4.TabIndex = 259
        Me.Label4.Text = "Key 0"
        '
        'cboKey4
        '
        Me.cboKey4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey4.Location = New System.Drawing.Point(852, 54)
        Me.cboKey4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboKey4.Name = "cboKey4"
        Me.cboKey4.Size = New System.Drawing.Size(156, 28)
        Me.cboKey4.TabIndex = 237
        '
        'cboKey3
        '
        Me.cboKey3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey3.Location = New System.Drawing.Point(688, 54)
        Me.cboKey3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboKey3.Name = "cboKey3"
        Me.cboKey3.Size = New System.Drawing.Size(156, 28)
        Me.cboKey3.TabIndex = 236
        '
        'cboKey2
        '
        Me.cboKey2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey2.Location = New System.Drawing.Point(525, 54)
        Me.cboKey2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboKey2.Name = "cboKey2"
        Me.cboKey2.Size = New System.Drawing.Size(156, 28)
        Me.cboKey2.TabIndex = 235
        '
        'cboKey1
        '
        Me.cboKey1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey1.Location = New System.Drawing.Point(362, 54)
        Me.cboKey1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboKey1.Name = "cboKey1"
        Me.cboKey1.Size = New System.Drawing.Size(156, 28)
        Me.cboKey1.TabIndex = 234
        '
        'cboKey0
        '
        Me.cboKey0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey0.Location = New System.Drawing.Point(198, 54)
        Me.cboKey0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboKey0.Name = "cboKey0"
        Me.cboKey0.Size = New System.Drawing.Size(156, 28)
        Me.cboKey0.TabIndex = 233
        '
        'pnlFunction
        '
        Me.pnlFunction.Controls.Add(Me.cboFunc2Param)
        Me.pnlFunction.Controls.Add(Me.cboFunc0Param)
        Me.pnlFunction.Controls.Add(Me.Label3)
        Me.pnlFunction.Controls.Add(Me.cboFunc2)
        Me.pnlFunction.Controls.Add(Me.cboFunc0)
        Me.pnlFunction.Controls.Add(Me.Label2)
        Me.pnlFunction.Controls.Add(Me.Label1)
        Me.pnlFunction.Controls.Add(Me.chkBreak2)
        Me.pnlFunction.Controls.Add(Me.chkBreak1)
        Me.pnlFunction.Controls.Add(Me.chkBreak0)
        Me.pnlFunction.Controls.Add(Me.chkMake2)
        Me.pnlFunction.Controls.Add(Me.chkMake0)
        Me.pnlFunction.Location = New System.Drawing.Point(16, 11)
        Me.pnlFunction.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.Size = New System.Drawing.Size(1046, 157)
        Me.pnlFunction.TabIndex = 257
        '
        'cboFunc2Param
        '
        Me.cboFunc2Param.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc2Param.Location = New System.Drawing.Point(808, 85)
        Me.cboFunc2Param.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboFunc2Param.Name = "cboFunc2Param"
        Me.cboFunc2Param.Size = New System.Drawing.Size(216, 28)
        Me.cboFunc2Param.TabIndex = 272
        '
        'cboFunc0Param
        '
        Me.cboFunc0Param.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc0Param.Location = New System.Drawing.Point(366, 85)
        Me.cboFunc0Param.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboFunc0Param.Name = "cboFunc0Param"
        Me.cboFunc0Param.Size = New System.Drawing.Size(216, 28)
        Me.cboFunc0Param.TabIndex = 271
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 89)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 20)
        Me.Label3.TabIndex = 258
        Me.Label3.Text = "Functions"
        '
        'cboFunc2
        '
        Me.cboFunc2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc2.Location = New System.Drawing.Point(586, 85)
        Me.cboFunc2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboFunc2.Name = "cboFunc2"
        Me.cboFunc2.Size = New System.Drawing.Size(216, 28)
        Me.cboFunc2.TabIndex = 269
        '
        'cboFunc0
        '
        Me.cboFunc0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc0.Location = New System.Drawing.Point(147, 85)
        Me.cboFunc0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboFunc0.Name = "cboFunc0"
        Me.cboFunc0.Size = New System.Drawing.Size(216, 28)
        Me.cboFunc0.TabIndex = 267
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 55)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 20)
        Me.Label2.TabIndex = 266
        Me.Label2.Text = "Break Effective"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 20)
        Me.Label1.TabIndex = 258
        Me.Label1.Text = "Make Effective"
        '
        'chkBreak2
        '
        Me.chkBreak2.AutoSize = True
        Me.chkBreak2.Location = New System.Drawing.Point(678, 54)
        Me.chkBreak2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkBreak2.Name = "chkBreak2"
        Me.chkBreak2.Size = New System.Drawing.Size(22, 21)
        Me.chkBreak2.TabIndex = 264
        Me.chkBreak2.UseVisualStyleBackColor = True
        '
        'chkBreak1
        '
        Me.chkBreak1.AutoSize = True
        Me.chkBreak1.Location = New System.Drawing.Point(838, 88)
        Me.chkBreak1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkBreak1.Name = "chkBreak1"
        Me.chkBreak1.Size = New System.Drawing.Size(22, 21)
        Me.chkBreak1.TabIndex = 263
        Me.chkBreak1.UseVisualStyleBackColor = True
        Me.chkBreak1.Visible = False
        '
        'chkBreak0
        '
        Me.chkBreak0.AutoSize = True
        Me.chkBreak0.Location = New System.Drawing.Point(250, 54)
        Me.chkBreak0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkBreak0.Name = "chkBreak0"
        Me.chkBreak0.Size = New System.Drawing.Size(22, 21)
        Me.chkBreak0.TabIndex = 262
        Me.chkBreak0.UseVisualStyleBackColor = True
        '
        'chkMake2
        '
        Me.chkMake2.AutoSize = True
        Me.chkMake2.Location = New System.Drawing.Point(678, 18)
        Me.chkMake2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkMake2.Name = "chkMake2"
        Me.chkMake2.Size = New System.Drawing.Size(22, 21)
        Me.chkMake2.TabIndex = 260
        Me.chkMake2.UseVisualStyleBackColor = True
        '
        'chkMake0
        '
        Me.chkMake0.AutoSize = True
        Me.chkMake0.Location = New System.Drawing.Point(250, 18)
        Me.chkMake0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkMake0.Name = "chkMake0"
        Me.chkMake0.Size = New System.Drawing.Size(22, 21)
        Me.chkMake0.TabIndex = 258
        Me.chkMake0.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(1294, 63)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(112, 35)
        Me.btnOK.TabIndex = 258
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(1294, 117)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 35)
        Me.btnCancel.TabIndex = 259
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'gbEdit
        '
        Me.gbEdit.Controls.Add(Me.pnlNormal)
        Me.gbEdit.Controls.Add(Me.pnlNumlockShift)
        Me.gbEdit.Controls.Add(Me.pnlFunction)
        Me.gbEdit.Controls.Add(Me.pnlMacro)
        Me.gbEdit.Location = New System.Drawing.Point(220, 18)
        Me.gbEdit.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbEdit.Name = "gbEdit"
        Me.gbEdit.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbEdit.Size = New System.Drawing.Size(1065, 217)
        Me.gbEdit.TabIndex = 260
        Me.gbEdit.TabStop = False
        '
        'pnlNumlockShift
        '
        Me.pnlNumlockShift.Controls.Add(Me.Label16)
        Me.pnlNumlockShift.Controls.Add(Me.Label9)
        Me.pnlNumlockShift.Controls.Add(Me.cboNumlockShiftOnKey)
        Me.pnlNumlockShift.Controls.Add(Me.cboNumlockShiftOffKey)
        Me.pnlNumlockShift.Location = New System.Drawing.Point(16, 29)
        Me.pnlNumlockShift.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlNumlockShift.Name = "pnlNumlockShift"
        Me.pnlNumlockShift.Size = New System.Drawing.Size(638, 158)
        Me.pnlNumlockShift.TabIndex = 259
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(388, 48)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(141, 20)
        Me.Label16.TabIndex = 269
        Me.Label16.Text = "When Numlock On"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(86, 51)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(142, 20)
        Me.Label9.TabIndex = 258
        Me.Label9.Text = "When Numlock Off"
        '
        'cboNumlockShiftOnKey
        '
        Me.cboNumlockShiftOnKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNumlockShiftOnKey.Location = New System.Drawing.Point(369, 78)
        Me.cboNumlockShiftOnKey.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboNumlockShiftOnKey.Name = "cboNumlockShiftOnKey"
        Me.cboNumlockShiftOnKey.Size = New System.Drawing.Size(216, 28)
        Me.cboNumlockShiftOnKey.TabIndex = 268
        '
        'cboNumlockShiftOffKey
        '
        Me.cboNumlockShiftOffKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNumlockShiftOffKey.Location = New System.Drawing.Point(84, 78)
        Me.cboNumlockShiftOffKey.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboNumlockShiftOffKey.Name = "cboNumlockShiftOffKey"
        Me.cboNumlockShiftOffKey.Size = New System.Drawing.Size(216, 28)
        Me.cboNumlockShiftOffKey.TabIndex = 267
        '
        'pnlNormal
        '
        Me.pnlNormal.Controls.Add(Me.GroupBox3)
        Me.pnlNormal.Controls.Add(Me.GroupBox2)
        Me.pnlNormal.Controls.Add(Me.gpUSB)
        Me.pnlNormal.Location = New System.Drawing.Point(70, 29)
        Me.pnlNormal.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlNormal.Name = "pnlNormal"
        Me.pnlNormal.Size = New System.Drawing.Size(951, 178)
        Me.pnlNormal.TabIndex = 258
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.numPS2Set3)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.chkPS2Set3E0)
        Me.GroupBox3.Location = New System.Drawing.Point(601, 15)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(288, 137)
        Me.GroupBox3.TabIndex = 269
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PS/2 Set3 Code"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.numPS2Set2)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.numPS2Set1)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12NotTypematic)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12E0)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12ShiftNumlock)
        Me.GroupBox2.Location = New System.Drawing.Point(286, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(288, 138)
        Me.GroupBox2.TabIndex = 268
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PS/2 Set1&&2 Code"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(159, 92)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 20)
        Me.Label10.TabIndex = 267
        Me.Label10.Text = "Set2"
        '
        'chkPS2Set12NotTypematic
        '
        Me.chkPS2Set12NotTypematic.AutoSize = True
        Me.chkPS2Set12NotTypematic.Location = New System.Drawing.Point(9, 60)
        Me.chkPS2Set12NotTypematic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkPS2Set12NotTypematic.Name = "chkPS2Set12NotTypematic"
        Me.chkPS2Set12NotTypematic.Size = New System.Drawing.Size(136, 24)
        Me.chkPS2Set12NotTypematic.TabIndex = 311
        Me.chkPS2Set12NotTypematic.Text = "Not Typematic"
        Me.chkPS2Set12NotTypematic.UseVisualStyleBackColor = True
        Me.chkPS2Set12NotTypematic.Visible = False
        '
        'chkPS2Set12E0
        '
        Me.chkPS2Set12E0.AutoSize = True
        Me.chkPS2Set12E0.Location = New System.Drawing.Point(9, 30)
        Me.chkPS2Set12E0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkPS2Set12E0.Name = "chkPS2Set12E0"
        Me.chkPS2Set12E0.Size = New System.Drawing.Size(55, 24)
        Me.chkPS2Set12E0.TabIndex = 310
        Me.chkPS2Set12E0.Text = "E0"
        Me.chkPS2Set12E0.UseVisualStyleBackColor = True
        '
        'chkPS2Set12ShiftNumlock
        '
        Me.chkPS2Set12ShiftNumlock.AutoSize = True
        Me.chkPS2Set12ShiftNumlock.Location = New System.Drawing.Point(9, 90)
        Me.chkPS2Set12ShiftNumlock.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkPS2Set12ShiftNumlock.Name = "chkPS2Set12ShiftNumlock"
        Me.chkPS2Set12ShiftNumlock.Size = New System.Drawing.Size(129, 24)
        Me.chkPS2Set12ShiftNumlock.TabIndex = 312
        Me.chkPS2Set12ShiftNumlock.Text = "ShiftNumlock"
        Me.chkPS2Set12ShiftNumlock.UseVisualStyleBackColor = True
        Me.chkPS2Set12ShiftNumlock.Visible = False
        '
        'gpUSB
        '
        Me.gpUSB.Controls.Add(Me.numUSBCodeLow)
        Me.gpUSB.Controls.Add(Me.numUSBCodeHigh)
        Me.gpUSB.Controls.Add(Me.Label12)
        Me.gpUSB.Controls.Add(Me.Label11)
        Me.gpUSB.Controls.Add(Me.rbPageC)
        Me.gpUSB.Controls.Add(Me.rbPage1)
        Me.gpUSB.Controls.Add(Me.rbPage7)
        Me.gpUSB.Location = New System.Drawing.Point(21, 15)
        Me.gpUSB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gpUSB.Name = "gpUSB"
        Me.gpUSB.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gpUSB.Size = New System.Drawing.Size(237, 138)
        Me.gpUSB.TabIndex = 267
        Me.gpUSB.TabStop = False
        Me.gpUSB.Text = "USB Code"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(111, 92)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 20)
        Me.Label12.TabIndex = 268
        Me.Label12.Text = "Low"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(111, 32)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 20)
        Me.Label11.TabIndex = 267
        Me.Label11.Text = "High"
        '
        'rbPageC
        '
        Me.rbPageC.AutoSize = True
        Me.rbPageC.Location = New System.Drawing.Point(9, 90)
        Me.rbPageC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbPageC.Name = "rbPageC"
        Me.rbPageC.Size = New System.Drawing.Size(86, 24)
        Me.rbPageC.TabIndex = 302
        Me.rbPageC.TabStop = True
        Me.rbPageC.Text = "Page C"
        Me.rbPageC.UseVisualStyleBackColor = True
        '
        'rbPage1
        '
        Me.rbPage1.AutoSize = True
        Me.rbPage1.Location = New System.Drawing.Point(9, 60)
        Me.rbPage1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbPage1.Name = "rbPage1"
        Me.rbPage1.Size = New System.Drawing.Size(84, 24)
        Me.rbPage1.TabIndex = 301
        Me.rbPage1.TabStop = True
        Me.rbPage1.Text = "Page 1"
        Me.rbPage1.UseVisualStyleBackColor = True
        '
        'rbPage7
        '
        Me.rbPage7.AutoSize = True
        Me.rbPage7.Location = New System.Drawing.Point(9, 30)
        Me.rbPage7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbPage7.Name = "rbPage7"
        Me.rbPage7.Size = New System.Drawing.Size(84, 24)
        Me.rbPage7.TabIndex = 300
        Me.rbPage7.TabStop = True
        Me.rbPage7.Text = "Page 7"
        Me.rbPage7.UseVisualStyleBackColor = True
        '
        'rbNormalKey
        '
        Me.rbNormalKey.AutoSize = True
        Me.rbNormalKey.Location = New System.Drawing.Point(48, 155)
        Me.rbNormalKey.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbNormalKey.Name = "rbNormalKey"
        Me.rbNormalKey.Size = New System.Drawing.Size(114, 24)
        Me.rbNormalKey.TabIndex = 261
        Me.rbNormalKey.TabStop = True
        Me.rbNormalKey.Text = "Normal Key"
        Me.rbNormalKey.UseVisualStyleBackColor = True
        '
        'rbNumlockShift
        '
        Me.rbNumlockShift.AutoSize = True
        Me.rbNumlockShift.Location = New System.Drawing.Point(48, 118)
        Me.rbNumlockShift.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbNumlockShift.Name = "rbNumlockShift"
        Me.rbNumlockShift.Size = New System.Drawing.Size(158, 24)
        Me.rbNumlockShift.TabIndex = 262
        Me.rbNumlockShift.TabStop = True
        Me.rbNumlockShift.Text = "NumlockShift Key"
        Me.rbNumlockShift.UseVisualStyleBackColor = True
        '
        'numPS2Set1
        '
        Me.numPS2Set1.Hexadecimal = True
        Me.numPS2Set1.Location = New System.Drawing.Point(206, 29)
        Me.numPS2Set1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numPS2Set1.Name = "numPS2Set1"
        Me.numPS2Set1.Size = New System.Drawing.Size(67, 26)
        Me.numPS2Set1.TabIndex = 313
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(159, 33)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 20)
        Me.Label17.TabIndex = 269
        Me.Label17.Text = "Set1"
        '
        'numPS2Set2
        '
        Me.numPS2Set2.Hexadecimal = True
        Me.numPS2Set2.Location = New System.Drawing.Point(206, 89)
        Me.numPS2Set2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numPS2Set2.Name = "numPS2Set2"
        Me.numPS2Set2.Size = New System.Drawing.Size(67, 26)
        Me.numPS2Set2.TabIndex = 314
        '
        'chkPS2Set3E0
        '
        Me.chkPS2Set3E0.AutoSize = True
        Me.chkPS2Set3E0.Location = New System.Drawing.Point(11, 30)
        Me.chkPS2Set3E0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkPS2Set3E0.Name = "chkPS2Set3E0"
        Me.chkPS2Set3E0.Size = New System.Drawing.Size(55, 24)
        Me.chkPS2Set3E0.TabIndex = 320
        Me.chkPS2Set3E0.Text = "E0"
        Me.chkPS2Set3E0.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(149, 32)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 20)
        Me.Label18.TabIndex = 275
        Me.Label18.Text = "Set3"
        '
        'numPS2Set3
        '
        Me.numPS2Set3.Hexadecimal = True
        Me.numPS2Set3.Location = New System.Drawing.Point(200, 29)
        Me.numPS2Set3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numPS2Set3.Name = "numPS2Set3"
        Me.numPS2Set3.Size = New System.Drawing.Size(67, 26)
        Me.numPS2Set3.TabIndex = 321
        '
        'numUSBCodeHigh
        '
        Me.numUSBCodeHigh.Hexadecimal = True
        Me.numUSBCodeHigh.Location = New System.Drawing.Point(160, 29)
        Me.numUSBCodeHigh.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUSBCodeHigh.Name = "numUSBCodeHigh"
        Me.numUSBCodeHigh.Size = New System.Drawing.Size(67, 26)
        Me.numUSBCodeHigh.TabIndex = 303
        '
        'numUSBCodeLow
        '
        Me.numUSBCodeLow.Hexadecimal = True
        Me.numUSBCodeLow.Location = New System.Drawing.Point(160, 89)
        Me.numUSBCodeLow.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUSBCodeLow.Name = "numUSBCodeLow"
        Me.numUSBCodeLow.Size = New System.Drawing.Size(67, 26)
        Me.numUSBCodeLow.TabIndex = 304
        '
        'FrmEditMacroFunc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1414, 258)
        Me.Controls.Add(Me.rbNumlockShift)
        Me.Controls.Add(Me.gbEdit)
        Me.Controls.Add(Me.rbNormalKey)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.rbFunctionKey)
        Me.Controls.Add(Me.rbMacroKey)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FrmEditMacroFunc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit a Macro or Function Key"
        Me.pnlMacro.ResumeLayout(False)
        Me.pnlMacro.PerformLayout()
        Me.pnlFunction.ResumeLayout(False)
        Me.pnlFunction.PerformLayout()
        Me.gbEdit.ResumeLayout(False)
        Me.pnlNumlockShift.ResumeLayout(False)
        Me.pnlNumlockShift.PerformLayout()
        Me.pnlNormal.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gpUSB.ResumeLayout(False)
        Me.gpUSB.PerformLayout()
        CType(Me.numPS2Set1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPS2Set2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPS2Set3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUSBCodeHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUSBCodeLow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbMacroKey As System.Windows.Forms.RadioButton
    Friend WithEvents rbFunctionKey As System.Windows.Forms.RadioButton
    Friend WithEvents pnlMacro As System.Windows.Forms.Panel
    Friend WithEvents pnlFunction As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkBreak2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBreak1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBreak0 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMake2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMake0 As System.Windows.Forms.CheckBox
    Friend WithEvents cboKey4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc0 As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents gbEdit As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbNormalKey As System.Windows.Forms.RadioButton
    Friend WithEvents pnlNormal As System.Windows.Forms.Panel
    Friend WithEvents chkPS2Set12ShiftNumlock As System.Windows.Forms.CheckBox
    Friend WithEvents chkPS2Set12NotTypematic As System.Windows.Forms.CheckBox
    Friend WithEvents chkPS2Set12E0 As System.Windows.Forms.CheckBox
    Friend WithEvents gpUSB As System.Windows.Forms.GroupBox
    Friend WithEvents rbPageC As System.Windows.Forms.RadioButton
    Friend WithEvents rbPage1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbPage7 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboMacroType As System.Windows.Forms.ComboBox
    Friend WithEvents rbNumlockShift As System.Windows.Forms.RadioButton
    Friend WithEvents pnlNumlockShift As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboNumlockShiftOnKey As System.Windows.Forms.ComboBox
    Friend WithEvents cboNumlockShiftOffKey As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc2Param As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc0Param As System.Windows.Forms.ComboBox
    Friend WithEvents numPS2Set3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents chkPS2Set3E0 As System.Windows.Forms.CheckBox
    Friend WithEvents numPS2Set2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numPS2Set1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUSBCodeLow As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUSBCodeHigh As System.Windows.Forms.NumericUpDown

End Class
