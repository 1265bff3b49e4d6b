<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCFABMatrix0Key
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboKey As System.Windows.Forms.ComboBox
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboKey = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'cboKey
        '
        Me.cboKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey.Location = New System.Drawing.Point(0, 0)
        Me.cboKey.Name = "cboKey"
        Me.cboKey.Size = New System.Drawing.Size(112, 21)
        Me.cboKey.TabIndex = 232
        '
        'UCFABMatrix0Key
        '
        Me.Controls.Add(Me.cboKey)
        Me.Name = "UCFABMatrix0Key"
        Me.Size = New System.Drawing.Size(112, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
