Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    Friend WithEvents UcfabMatrix2Key149 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key150 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key151 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key152 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key153 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key154 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key155 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key156 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key157 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key158 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key159 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key160 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents Label250 As Label
    Friend WithEvents Label251 As Label
    Friend WithEvents UcfabMatrix3Key145 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key146 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key147 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key148 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key149 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key150 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key151 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key152 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key153 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key154 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key155 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key156 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key157 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key158 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key159 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key160 As FlexKeyMatrixEditor.UCFABMatrix3Key

    Friend WithEvents Label252 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents tpgMacroKeys1 As TabPage
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents UcfabMacroKey32 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey33 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey34 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey35 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey36 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey37 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey38 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey39 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey40 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey41 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey42 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey43 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey44 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey45 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey46 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey47 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey48 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey25 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents Label32 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label

    Friend WithEvents hexEmergencyLEDAutoOffTime As UCHexTextBox
    Friend WithEvents hexSuspendControl As UCHexTextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents cboRFnMode As ComboBox
    Friend WithEvents cboLFnMode As ComboBox
    Friend WithEvents chkPWMAutoKeyOn As CheckBox
    Friend WithEvents btnCopyToMatrix3 As Button
    Friend WithEvents btnCopyToMatrix2 As Button
    Friend WithEvents btnCopyToMatrix1 As Button
    Friend WithEvents btnClearMatrix0 As Button
    Friend WithEvents btnClearMatrix1 As Button
    Friend WithEvents btnClearMatrix2 As Button

End Class
