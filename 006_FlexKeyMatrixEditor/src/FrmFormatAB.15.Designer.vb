Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label202 As Label
    Friend WithEvents Label203 As Label
    Friend WithEvents Label208 As Label
    Friend WithEvents Label209 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label225 As Label
    Friend WithEvents Label228 As Label
    Friend WithEvents Label233 As Label
    Friend WithEvents Label235 As Label
    Friend WithEvents tabFAB As TabControl
    Friend WithEvents hexFormatID As UCHexTextBox
    Friend WithEvents hexDebounceDownTime As UCHexTextBox
    Friend WithEvents mnuNew As MenuItem
    Friend WithEvents mnuFile As MenuItem
    Friend WithEvents mnuOpen As MenuItem
    Friend WithEvents mnuSave As MenuItem
    Friend WithEvents mnuSaveAs As MenuItem
    Friend WithEvents mnuHelp As MenuItem
    Friend WithEvents mnuClose As MenuItem
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents mnuExit As MenuItem
    Friend WithEvents mnuAbout As MenuItem
    Friend WithEvents hexReserved20 As UCHexTextBox
    Friend WithEvents hexReserved00 As UCHexTextBox
    Friend WithEvents hexReserved01 As UCHexTextBox
    Friend WithEvents hexReserved02 As UCHexTextBox
    Friend WithEvents hexReserved03 As UCHexTextBox
    Friend WithEvents hexReserved04 As UCHexTextBox
    Friend WithEvents hexReserved21 As UCHexTextBox
End Class
