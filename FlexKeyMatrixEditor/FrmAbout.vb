''' <summary>
''' About dialog opened from Help > About: the product name and version, and OK to close it.
''' </summary>
Public Class FrmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Dim lblProduct As New Label
        Dim btnOK As New Button

        lblProduct.AutoSize = True
        lblProduct.Location = New Point(12, 15)
        lblProduct.Text = Application.ProductName & " V" & Application.ProductVersion
        btnOK.Text = "OK"
        btnOK.DialogResult = DialogResult.OK
        btnOK.Location = New Point(197, 50)
        Me.Controls.Add(lblProduct)
        Me.Controls.Add(btnOK)
        Me.AcceptButton = btnOK
        Me.ClientSize = New Size(284, 85)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "About " & Application.ProductName
    End Sub
End Class
