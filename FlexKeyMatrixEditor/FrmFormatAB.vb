' Declares part of a Windows Forms editor window: WithEvents fields for hex-entry controls,
' labels, tab pages, group boxes, text boxes, a main menu and twelve macro-key controls, plus a
' constructor, a Dispose override and instance state. The constructor runs InitializeComponent
' right after the base Form is built, so any control a field refers to is available once
' construction returns. The public FileName, ViewMode and IsInInit fields and the private
' page-loaded flags carry state that the class's other methods share; all flags start False and
' IsInInit starts True.
Partial Public Class FrmFormatAB

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the field is declared WithEvents, any method in this class whose Handles clause
    ''' names it is attached to whatever control the field currently holds, and assigning a new
    ''' control moves those handlers to it.
    ''' </summary>
    Friend WithEvents hexPWM1_PowerOnLevel As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sixteen level-table fields, suffixed 15 down to 00, are each a separate hex control with no
    ''' array tying them together.
    ''' </summary>
    Friend WithEvents hexPWM1_LevelTable15 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable14 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable13 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable12 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable11 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable10 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable09 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable08 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable07 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable06 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable05 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable04 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable03 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable02 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable01 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWM1_LevelTable00 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents hexPWM1_LevelNum As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents hexPWM1_Period As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents hexPWM1_AutoOffTimeLow As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents hexPWMAutoOffTimeLow As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tpgDescriptor As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents hexLangIDH As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents hexLangIDL As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents hexVersionH As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexVersionL As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents hexProductIDH As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexVendorIDH As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents hexProductIDL As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexVendorIDL As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtSerialNumberString As System.Windows.Forms.TextBox
    Friend WithEvents txtProductString As System.Windows.Forms.TextBox
    Friend WithEvents txtManufacturerString As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MyBase.New must come first so the Form exists before InitializeComponent sets anything on
    ''' it; a control field that InitializeComponent does not assign stays Nothing.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()    'Required by the Windows Form Designer


    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, when disposing is True;
        ' during finalization other managed objects may already be collected, so only the base
        ' call runs.
        If disposing Then
            ' The check keeps Dispose from throwing if the container was never assigned.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs for both values of disposing so the Form releases its own resources
        ' every time.
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents tpgHeader As System.Windows.Forms.TabPage

    Friend WithEvents tpgMatrix0 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix1 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix2 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix3 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMacroKeys0 As System.Windows.Forms.TabPage
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu

    ''' <summary>
    ''' Twelve macro-key controls, numbered 1 to 12 and declared as separate fields.
    ''' </summary>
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

    ''' <summary>
    ''' An empty string means no file location has been set yet.
    ''' </summary>
    Public FileName As String = ""   ' IniFile Location 文件路径
    ''' <summary>
    ''' It starts as "Advanced", and as a plain String nothing limits it to the two values the
    ''' comment names, so code that compares it must match that exact spelling.
    ''' </summary>
    Public ViewMode As String = "Advanced"  '  Advanced / Basic
    ''' <summary>
    ''' It starts True and stays True until some other code sets it to False; handlers can test it
    ''' to skip work while the form is still being set up.
    ''' </summary>
    Public IsInInit As Boolean = True

    ''' <summary>
    ''' These page flags use class-level Dim, which is Private in Visual Basic, so only this class
    ''' reads or sets them; each starts False for every new form.
    ''' </summary>
    Dim BasicPages_IsLoaded As Boolean = False
    Dim SFuncPage_IsLoaded As Boolean = False

    ''' <summary>
    ''' One flag for each matrix page, whose number matches tpgMatrix0 through tpgMatrix3.
    ''' </summary>
    Dim Matrix0Page_IsLoaded As Boolean = False
    Dim Matrix1Page_IsLoaded As Boolean = False
    Dim Matrix2Page_IsLoaded As Boolean = False
    Dim Matrix3Page_IsLoaded As Boolean = False

    Dim MacroKeysPage_IsLoaded As Boolean = False
    Dim FuncKeysPage_IsLoaded As Boolean = False

End Class
