<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditMacroFunc
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドして、コンポーネントの一覧をクリーンアップします。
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboFunc3 = New System.Windows.Forms.ComboBox()
        Me.cboFunc2 = New System.Windows.Forms.ComboBox()
        Me.cboFunc1 = New System.Windows.Forms.ComboBox()
        Me.cboFunc0 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkBreak3 = New System.Windows.Forms.CheckBox()
        Me.chkBreak2 = New System.Windows.Forms.CheckBox()
        Me.chkBreak1 = New System.Windows.Forms.CheckBox()
        Me.chkBreak0 = New System.Windows.Forms.CheckBox()
        Me.chkMake3 = New System.Windows.Forms.CheckBox()
        Me.chkMake2 = New System.Windows.Forms.CheckBox()
        Me.chkMake1 = New System.Windows.Forms.CheckBox()
        Me.chkMake0 = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbEdit = New System.Windows.Forms.GroupBox()
        Me.pnlNormal = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.hexPS2Set3 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.chkPS2Set3E0 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.hexPS2Set1 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.chkPS2Set12NotTypematic = New System.Windows.Forms.CheckBox()
        Me.hexPS2Set2 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.chkPS2Set12E0 = New System.Windows.Forms.CheckBox()
        Me.chkPS2Set12ShiftNumlock = New System.Windows.Forms.CheckBox()
        Me.gpUSB = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.rbPageC = New System.Windows.Forms.RadioButton()
        Me.rbPage1 = New System.Windows.Forms.RadioButton()
        Me.rbPage7 = New System.Windows.Forms.RadioButton()
        Me.hexUSBCodeLow = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexUSBCodeHigh = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.rbNormalKey = New System.Windows.Forms.RadioButton()
        Me.pnlMacro.SuspendLayout()
        Me.pnlFunction.SuspendLayout()
        Me.gbEdit.SuspendLayout()
        Me.pnlNormal.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gpUSB.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbMacroKey
        '
        Me.rbMacroKey.AutoSize = True
        Me.rbMacroKey.Location = New System.Drawing.Point(32, 31)
        Me.rbMacroKey.Name = "rbMacroKey"
        Me.rbMacroKey.Size = New System.Drawing.Size(76, 17)
        Me.rbMacroKey.TabIndex = 254
        Me.rbMacroKey.TabStop = True
        Me.rbMacroKey.Text = "Macro Key"
        Me.rbMacroKey.UseVisualStyleBackColor = True
        '
        'rbFunctionKey
        '
        Me.rbFunctionKey.AutoSize = True
        Me.rbFunctionKey.Location = New System.Drawing.Point(32, 54)
        Me.rbFunctionKey.Name = "rbFunctionKey"
        Me.rbFunctionKey.Size = New System.Drawing.Size(87, 17)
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
        Me.pnlMacro.Location = New System.Drawing.Point(8, 17)
        Me.pnlMacro.Name = "pnlMacro"
        Me.pnlMacro.Size = New System.Drawing.Size(682, 96)
        Me.pnlMacro.TabIndex = 256
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 265
        Me.Label15.Text = "Type"
        '
        'cboMacroType
        '
        Me.cboMacroType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMacroType.FormattingEnabled = True
        Me.cboMacroType.Items.AddRange(New Object() {"Make All Break All", "Sequential at Press", "Sequential at Release"})
        Me.cboMacroType.Location = New System.Drawing.Point(5, 35)
        Me.cboMacroType.Name = "cboMacroType"
        Me.cboMacroType.Size = New System.Drawing.Size(121, 21)
        Me.cboMacroType.TabIndex = 264
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(565, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 263
        Me.Label8.Text = "Key 4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(455, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 262
        Me.Label7.Text = "Key 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(348, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 261
        Me.Label6.Text = "Key 2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(238, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 260
        Me.Label5.Text = "Key 1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(129, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 259
        Me.Label4.Text = "Key 0"
        '
        'cboKey4
        '
        Me.cboKey4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey4.Location = New System.Drawing.Point(568, 35)
        Me.cboKey4.Name = "cboKey4"
        Me.cboKey4.Size = New System.Drawing.Size(105, 21)
        Me.cboKey4.TabIndex = 237
        '
        'cboKey3
        '
        Me.cboKey3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey3.Location = New System.Drawing.Point(459, 35)
        Me.cboKey3.Name = "cboKey3"
        Me.cboKey3.Size = New System.Drawing.Size(105, 21)
        Me.cboKey3.TabIndex = 236
        '
        'cboKey2
        '
        Me.cboKey2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey2.Location = New System.Drawing.Point(350, 35)
        Me.cboKey2.Name = "cboKey2"
        Me.cboKey2.Size = New System.Drawing.Size(105, 21)
        Me.cboKey2.TabIndex = 235
        '
        'cboKey1
        '
        Me.cboKey1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey1.Location = New System.Drawing.Point(241, 35)
        Me.cboKey1.Name = "cboKey1"
        Me.cboKey1.Size = New System.Drawing.Size(105, 21)
        Me.cboKey1.TabIndex = 234
        '
        'cboKey0
        '
        Me.cboKey0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey0.Location = New System.Drawing.Point(132, 35)
        Me.cboKey0.Name = "cboKey0"
        Me.cboKey0.Size = New System.Drawing.Size(105, 21)
        Me.cboKey0.TabIndex = 233
        '
        'pnlFunction
        '
        Me.pnlFunction.Controls.Add(Me.Label3)
        Me.pnlFunction.Controls.Add(Me.cboFunc3)
        Me.pnlFunction.Controls.Add(Me.cboFunc2)
        Me.pnlFunction.Controls.Add(Me.cboFunc1)
        Me.pnlFunction.Controls.Add(Me.cboFunc0)
        Me.pnlFunction.Controls.Add(Me.Label2)
        Me.pnlFunction.Controls.Add(Me.Label1)
        Me.pnlFunction.Controls.Add(Me.chkBreak3)
        Me.pnlFunction.Controls.Add(Me.chkBreak2)
        Me.pnlFunction.Controls.Add(Me.chkBreak1)
        Me.pnlFunction.Controls.Add(Me.chkBreak0)
        Me.pnlFunction.Controls.Add(Me.chkMake3)
        Me.pnlFunction.Controls.Add(Me.chkMake2)
        Me.pnlFunction.Controls.Add(Me.chkMake1)
        Me.pnlFunction.Controls.Add(Me.chkMake0)
        Me.pnlFunction.Location = New System.Drawing.Point(6, 119)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.Size = New System.Drawing.Size(657, 103)
        Me.pnlFunction.TabIndex = 257
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 258
        Me.Label3.Text = "Functions"
        '
        'cboFunc3
        '
        Me.cboFunc3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc3.Location = New System.Drawing.Point(525, 55)
        Me.cboFunc3.Name = "cboFunc3"
        Me.cboFunc3.Size = New System.Drawing.Size(112, 21)
        Me.cboFunc3.TabIndex = 270
        '
        'cboFunc2
        '
        Me.cboFunc2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc2.Location = New System.Drawing.Point(398, 55)
        Me.cboFunc2.Name = "cboFunc2"
        Me.cboFunc2.Size = New System.Drawing.Size(112, 21)
        Me.cboFunc2.TabIndex = 269
        '
        'cboFunc1
        '
        Me.cboFunc1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc1.Location = New System.Drawing.Point(270, 55)
        Me.cboFunc1.Name = "cboFunc1"
        Me.cboFunc1.Size = New System.Drawing.Size(112, 21)
        Me.cboFunc1.TabIndex = 268
        '
        'cboFunc0
        '
        Me.cboFunc0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc0.Location = New System.Drawing.Point(143, 55)
        Me.cboFunc0.Name = "cboFunc0"
        Me.cboFunc0.Size = New System.Drawing.Size(112, 21)
        Me.cboFunc0.TabIndex = 267
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 266
        Me.Label2.Text = "Break Effective"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 258
        Me.Label1.Text = "Make Effective"
        '
        'chkBreak3
        '
        Me.chkBreak3.AutoSize = True
        Me.chkBreak3.Location = New System.Drawing.Point(572, 32)
        Me.chkBreak3.Name = "chkBreak3"
        Me.chkBreak3.Size = New System.Drawing.Size(15, 14)
        Me.chkBreak3.TabIndex = 265
        Me.chkBreak3.UseVisualStyleBackColor = True
        '
        'chkBreak2
        '
        Me.chkBreak2.AutoSize = True
        Me.chkBreak2.Location = New System.Drawing.Point(441, 35)
        Me.chkBreak2.Name = "chkBreak2"
        Me.chkBreak2.Size = New System.Drawing.Size(15, 14)
        Me.chkBreak2.TabIndex = 264
        Me.chkBreak2.UseVisualStyleBackColor = True
        '
        'chkBreak1
        '
        Me.chkBreak1.AutoSize = True
        Me.chkBreak1.Location = New System.Drawing.Point(314, 35)
        Me.chkBreak1.Name = "chkBreak1"
        Me.chkBreak1.Size = New System.Drawing.Size(15, 14)
        Me.chkBreak1.TabIndex = 263
        Me.chkBreak1.UseVisualStyleBackColor = True
        '
        'chkBreak0
        '
        Me.chkBreak0.AutoSize = True
        Me.chkBreak0.Location = New System.Drawing.Point(186, 35)
        Me.chkBreak0.Name = "chkBreak0"
        Me.chkBreak0.Size = New System.Drawing.Size(15, 14)
        Me.chkBreak0.TabIndex = 262
        Me.chkBreak0.UseVisualStyleBackColor = True
        '
        'chkMake3
        '
        Me.chkMake3.AutoSize = True
        Me.chkMake3.Location = New System.Drawing.Point(572, 12)
        Me.chkMake3.Name = "chkMake3"
        Me.chkMake3.Size = New System.Drawing.Size(15, 14)
        Me.chkMake3.TabIndex = 261
        Me.chkMake3.UseVisualStyleBackColor = True
        '
        'chkMake2
        '
        Me.chkMake2.AutoSize = True
        Me.chkMake2.Location = New System.Drawing.Point(441, 12)
        Me.chkMake2.Name = "chkMake2"
        Me.chkMake2.Size = New System.Drawing.Size(15, 14)
        Me.chkMake2.TabIndex = 260
        Me.chkMake2.UseVisualStyleBackColor = True
        '
        'chkMake1
        '
        Me.chkMake1.AutoSize = True
        Me.chkMake1.Location = New System.Drawing.Point(314, 12)
        Me.chkMake1.Name = "chkMake1"
        Me.chkMake1.Size = New System.Drawing.Size(15, 14)
        Me.chkMake1.TabIndex = 259
        Me.chkMake1.UseVisualStyleBackColor = True
        '
        'chkMake0
        '
        Me.chkMake0.AutoSize = True
        Me.chkMake0.Location = New System.Drawing.Point(186, 12)
        Me.chkMake0.Name = "chkMake0"
        Me.chkMake0.Size = New System.Drawing.Size(15, 14)
        Me.chkMake0.TabIndex = 258
        Me.chkMake0.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(838, 45)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 258
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(838, 80)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 259
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'gbEdit
        '
        Me.gbEdit.Controls.Add(Me.pnlNormal)
        Me.gbEdit.Controls.Add(Me.pnlFunction)
        Me.gbEdit.Controls.Add(Me.pnlMacro)
        Me.gbEdit.Location = New System.Drawing.Point(117, 12)
        Me.gbEdit.Name = "gbEdit"
        Me.gbEdit.Size = New System.Drawing.Size(696, 141)
        Me.gbEdit.TabIndex = 260
        Me.gbEdit.TabStop = False
        '
        'pnlNormal
        '
        Me.pnlNormal.Controls.Add(Me.GroupBox3)
        Me.pnlNormal.Controls.Add(Me.GroupBox2)
        Me.pnlNormal.Controls.Add(Me.gpUSB)
        Me.pnlNormal.Location = New System.Drawing.Point(132, 0)
        Me.pnlNormal.Name = "pnlNormal"
        Me.pnlNormal.Size = New System.Drawing.Size(682, 99)
        Me.pnlNormal.TabIndex = 258
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.hexPS2Set3)
        Me.GroupBox3.Controls.Add(Me.chkPS2Set3E0)
        Me.GroupBox3.Location = New System.Drawing.Point(471, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(195, 87)
        Me.GroupBox3.TabIndex = 269
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PS/2 Set3 Code"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(124, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 268
        Me.Label13.Text = "Set3"
        '
        'hexPS2Set3
        '
        Me.hexPS2Set3.Location = New System.Drawing.Point(159, 16)
        Me.hexPS2Set3.Name = "hexPS2Set3"
        Me.hexPS2Set3.Size = New System.Drawing.Size(24, 24)
        Me.hexPS2Set3.TabIndex = 266
        Me.hexPS2Set3.Value = CType(0, Long)
        '
        'chkPS2Set3E0
        '
        Me.chkPS2Set3E0.AutoSize = True
        Me.chkPS2Set3E0.Location = New System.Drawing.Point(8, 18)
        Me.chkPS2Set3E0.Name = "chkPS2Set3E0"
        Me.chkPS2Set3E0.Size = New System.Drawing.Size(92, 17)
        Me.chkPS2Set3E0.TabIndex = 258
        Me.chkPS2Set3E0.Text = "PS/2 Set3 E0"
        Me.chkPS2Set3E0.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.hexPS2Set1)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12NotTypematic)
        Me.GroupBox2.Controls.Add(Me.hexPS2Set2)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12E0)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12ShiftNumlock)
        Me.GroupBox2.Location = New System.Drawing.Point(187, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(268, 84)
        Me.GroupBox2.TabIndex = 268
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PS/2 Set1&&2 Code"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(188, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 267
        Me.Label10.Text = "Set2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(188, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 266
        Me.Label9.Text = "Set1"
        '
        'hexPS2Set1
        '
        Me.hexPS2Set1.Location = New System.Drawing.Point(223, 19)
        Me.hexPS2Set1.Name = "hexPS2Set1"
        Me.hexPS2Set1.Size = New System.Drawing.Size(24, 24)
        Me.hexPS2Set1.TabIndex = 264
        Me.hexPS2Set1.Value = CType(0, Long)
        '
        'chkPS2Set12NotTypematic
        '
        Me.chkPS2Set12NotTypematic.AutoSize = True
        Me.chkPS2Set12NotTypematic.Location = New System.Drawing.Point(6, 39)
        Me.chkPS2Set12NotTypematic.Name = "chkPS2Set12NotTypematic"
        Me.chkPS2Set12NotTypematic.Size = New System.Drawing.Size(160, 17)
        Me.chkPS2Set12NotTypematic.TabIndex = 260
        Me.chkPS2Set12NotTypematic.Text = "PS/2 Set1&&2 Not Typematic"
        Me.chkPS2Set12NotTypematic.UseVisualStyleBackColor = True
        Me.chkPS2Set12NotTypematic.Visible = False
        '
        'hexPS2Set2
        '
        Me.hexPS2Set2.Location = New System.Drawing.Point(223, 54)
        Me.hexPS2Set2.Name = "hexPS2Set2"
        Me.hexPS2Set2.Size = New System.Drawing.Size(24, 24)
        Me.hexPS2Set2.TabIndex = 265
        Me.hexPS2Set2.Value = CType(0, Long)
        '
        'chkPS2Set12E0
        '
        Me.chkPS2Set12E0.AutoSize = True
        Me.chkPS2Set12E0.Location = New System.Drawing.Point(6, 19)
        Me.chkPS2Set12E0.Name = "chkPS2Set12E0"
        Me.chkPS2Set12E0.Size = New System.Drawing.Size(104, 17)
        Me.chkPS2Set12E0.TabIndex = 259
        Me.chkPS2Set12E0.Text = "PS/2 Set1&&2 E0"
        Me.chkPS2Set12E0.UseVisualStyleBackColor = True
        '
        'chkPS2Set12ShiftNumlock
        '
        Me.chkPS2Set12ShiftNumlock.AutoSize = True
        Me.chkPS2Set12ShiftNumlock.Location = New System.Drawing.Point(6, 58)
        Me.chkPS2Set12ShiftNumlock.Name = "chkPS2Set12ShiftNumlock"
        Me.chkPS2Set12ShiftNumlock.Size = New System.Drawing.Size(154, 17)
        Me.chkPS2Set12ShiftNumlock.TabIndex = 261
        Me.chkPS2Set12ShiftNumlock.Text = "PS/2 Set1&&2 ShiftNumlock"
        Me.chkPS2Set12ShiftNumlock.UseVisualStyleBackColor = True
        Me.chkPS2Set12ShiftNumlock.Visible = False
        '
        'gpUSB
        '
        Me.gpUSB.Controls.Add(Me.Label12)
        Me.gpUSB.Controls.Add(Me.Label11)
        Me.gpUSB.Controls.Add(Me.rbPageC)
        Me.gpUSB.Controls.Add(Me.rbPage1)
        Me.gpUSB.Controls.Add(Me.rbPage7)
        Me.gpUSB.Controls.Add(Me.hexUSBCodeLow)
        Me.gpUSB.Controls.Add(Me.hexUSBCodeHigh)
        Me.gpUSB.Location = New System.Drawing.Point(14, 10)
        Me.gpUSB.Name = "gpUSB"
        Me.gpUSB.Size = New System.Drawing.Size(158, 86)
        Me.gpUSB.TabIndex = 267
        Me.gpUSB.TabStop = False
        Me.gpUSB.Text = "USB Code"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(90, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 13)
        Me.Label12.TabIndex = 268
        Me.Label12.Text = "Low"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(90, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 267
        Me.Label11.Text = "High"
        '
        'rbPageC
        '
        Me.rbPageC.AutoSize = True
        Me.rbPageC.Location = New System.Drawing.Point(6, 60)
        Me.rbPageC.Name = "rbPageC"
        Me.rbPageC.Size = New System.Drawing.Size(60, 17)
        Me.rbPageC.TabIndex = 266
        Me.rbPageC.TabStop = True
        Me.rbPageC.Text = "Page C"
        Me.rbPageC.UseVisualStyleBackColor = True
        '
        'rbPage1
        '
        Me.rbPage1.AutoSize = True
        Me.rbPage1.Location = New System.Drawing.Point(6, 40)
        Me.rbPage1.Name = "rbPage1"
        Me.rbPage1.Size = New System.Drawing.Size(59, 17)
        Me.rbPage1.TabIndex = 265
        Me.rbPage1.TabStop = True
        Me.rbPage1.Text = "Page 1"
        Me.rbPage1.UseVisualStyleBackColor = True
        '
        'rbPage7
        '
        Me.rbPage7.AutoSize = True
        Me.rbPage7.Location = New System.Drawing.Point(6, 20)
        Me.rbPage7.Name = "rbPage7"
        Me.rbPage7.Size = New System.Drawing.Size(59, 17)
        Me.rbPage7.TabIndex = 264
        Me.rbPage7.TabStop = True
        Me.rbPage7.Text = "Page 7"
        Me.rbPage7.UseVisualStyleBackColor = True
        '
        'hexUSBCodeLow
        '
        Me.hexUSBCodeLow.Location = New System.Drawing.Point(127, 56)
        Me.hexUSBCodeLow.Name = "hexUSBCodeLow"
        Me.hexUSBCodeLow.Size = New System.Drawing.Size(24, 24)
        Me.hexUSBCodeLow.TabIndex = 263
        Me.hexUSBCodeLow.Value = CType(0, Long)
        '
        'hexUSBCodeHigh
        '
        Me.hexUSBCodeHigh.Location = New System.Drawing.Point(127, 20)
        Me.hexUSBCodeHigh.Name = "hexUSBCodeHigh"
        Me.hexUSBCodeHigh.Size = New System.Drawing.Size(24, 24)
        Me.hexUSBCodeHigh.TabIndex = 262
        Me.hexUSBCodeHigh.Value = CType(0, Long)
        '
        'rbNormalKey
        '
        Me.rbNormalKey.AutoSize = True
        Me.rbNormalKey.Location = New System.Drawing.Point(32, 77)
        Me.rbNormalKey.Name = "rbNormalKey"
        Me.rbNormalKey.Size = New System.Drawing.Size(79, 17)
        Me.rbNormalKey.TabIndex = 261
        Me.rbNormalKey.TabStop = True
        Me.rbNormalKey.Text = "Normal Key"
        Me.rbNormalKey.UseVisualStyleBackColor = True
        '
        'FrmEditMacroFunc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 168)
        Me.Controls.Add(Me.rbNormalKey)
        Me.Controls.Add(Me.gbEdit)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.rbFunctionKey)
        Me.Controls.Add(Me.rbMacroKey)
        Me.Name = "FrmEditMacroFunc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit a Macro or Function Key"
        Me.pnlMacro.ResumeLayout(False)
        Me.pnlMacro.PerformLayout()
        Me.pnlFunction.ResumeLayout(False)
        Me.pnlFunction.PerformLayout()
        Me.gbEdit.ResumeLayout(False)
        Me.pnlNormal.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gpUSB.ResumeLayout(False)
        Me.gpUSB.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbMacroKey As System.Windows.Forms.RadioButton
    Friend WithEvents rbFunctionKey As System.Windows.Forms.RadioButton
    Friend WithEvents pnlMacro As System.Windows.Forms.Panel
    Friend WithEvents pnlFunction As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkBreak3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBreak2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBreak1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBreak0 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMake3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMake2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMake1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMake0 As System.Windows.Forms.CheckBox
    Friend WithEvents cboKey4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc3 As System.Windows.Forms.ComboBox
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
    Friend WithEvents chkPS2Set3E0 As System.Windows.Forms.CheckBox
    Friend WithEvents gpUSB As System.Windows.Forms.GroupBox
    Friend WithEvents rbPageC As System.Windows.Forms.RadioButton
    Friend WithEvents rbPage1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbPage7 As System.Windows.Forms.RadioButton
    Friend WithEvents hexUSBCodeLow As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexUSBCodeHigh As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPS2Set3 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPS2Set2 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPS2Set1 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboMacroType As System.Windows.Forms.ComboBox
End Class
