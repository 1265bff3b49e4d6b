Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkPWMAutoOffEn As System.Windows.Forms.CheckBox
    Friend WithEvents chkRfnPowerOn As System.Windows.Forms.CheckBox
    Friend WithEvents chkLfnPowerOn As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()

        FileName = ""
        ViewMode = "Advanced"

        IsInInit = True
        BasicPages_IsLoaded = False
        SFuncPage_IsLoaded = False

        Matrix0Page_IsLoaded = False
        Matrix1Page_IsLoaded = False
        Matrix2Page_IsLoaded = False
        Matrix3Page_IsLoaded = False
        MacroKeysPage_IsLoaded = False
        FuncKeysPage_IsLoaded = False

        '此為設計工具所需的呼叫。
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tpgHeader As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix0 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix1 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix2 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix3 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMacroKeys0 As System.Windows.Forms.TabPage
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents UcfabMacroKey1 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey2 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey3 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey4 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey5 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey6 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey7 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey8 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey9 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey10 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey11 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey12 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey13 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey14 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey15 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey16 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey17 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey18 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey19 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey20 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey21 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey22 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey23 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey24 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents UcfabMatrix0Key1 As UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key2 As UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key3 As UCFABMatrix0Key
End Class
