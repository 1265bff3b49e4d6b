<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogo
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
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

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogo))
    Me.pictureBox1 = New System.Windows.Forms.PictureBox()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.label1 = New System.Windows.Forms.Label()
    CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'pictureBox1
    '
    Me.pictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"), System.Drawing.Image)
    Me.pictureBox1.Location = New System.Drawing.Point(0, 0)
    Me.pictureBox1.Name = "pictureBox1"
    Me.pictureBox1.Size = New System.Drawing.Size(425, 265)
    Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.pictureBox1.TabIndex = 1
    Me.pictureBox1.TabStop = False
    '
    'Timer1
    '
    Me.Timer1.Enabled = True
    Me.Timer1.Interval = 2000
    '
    'label1
    '
    Me.label1.AutoSize = True
    Me.label1.BackColor = System.Drawing.Color.White
    Me.label1.Location = New System.Drawing.Point(12, 245)
    Me.label1.Name = "label1"
    Me.label1.Size = New System.Drawing.Size(222, 13)
    Me.label1.TabIndex = 2
    Me.label1.Text = "Copyright © Rentarel Corporation 2008 - 2021"
    '
    'FrmLogo
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.LightGray
    Me.ClientSize = New System.Drawing.Size(418, 263)
    Me.Controls.Add(Me.label1)
    Me.Controls.Add(Me.pictureBox1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "FrmLogo"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "FrmLogo"
    CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Private WithEvents label1 As System.Windows.Forms.Label
End Class
