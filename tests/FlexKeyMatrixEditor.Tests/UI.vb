' The forms share FormatABG and one display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: starts the main window as Sub main does, answers the modal dialogs that the code
''' under test opens, and makes and reads .bin files.
''' </summary>
Friend Module UI
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private WithEvents Ticker As New Timer With {.Interval = 100}

    Public ReadOnly TemplatePath As String = Path.Combine(Application.StartupPath, "FormatABTpl-SK5103e.bin")

    ''' <summary>
    ''' Shows the main window; its Load event loads the template and shows the splash.
    ''' </summary>
    Public Function StartMain() As FrmFormatAB
        Dim f As New FrmFormatAB
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Queues one action for each of the next modal dialogs. FrmLogo closes by itself.
    ''' </summary>
    Public Sub Answer(ParamArray actions() As Action(Of Form))
        For Each a In actions
            Answers.Enqueue(a)
        Next
        Ticker.Start()
    End Sub

    ''' <summary>
    ''' Clicks the dialog's button with this text, or closes the dialog when it has none.
    ''' </summary>
    Public Function Click(text As String) As Action(Of Form)
        Return Sub(f)
                   Dim b = FindButton(f, text)
                   If b Is Nothing Then f.Close() Else b.PerformClick()
               End Sub
    End Function

    Private Function FindButton(c As Control, text As String) As Button
        For Each child As Control In c.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then Return CType(child, Button)
            Dim b = FindButton(child, text)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible AndAlso Not TypeOf f Is FrmLogo Then
                If Answers.Count <= 1 Then Ticker.Stop()
                Answers.Dequeue()(f)
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Raises Enter or Leave on c, through OnEnter or OnLeave.
    ''' </summary>
    Public Sub RaiseFocus(c As Control, onEvent As String)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The control on the page whose Tag is tag.
    ''' </summary>
    Public Function Cell(Of T As Control)(page As Control, tag As String) As T
        For Each c As Control In page.Controls
            If TypeOf c Is T AndAlso CStr(c.Tag) = tag Then Return CType(c, T)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Opens path through File > Open.
    ''' </summary>
    Public Sub OpenFile(f As FrmFormatAB, path As String)
        f.OpenFileDialog1.FileName = path
        Answer(Click("Open"))
        f.mnuOpen.PerformClick()
    End Sub

    Public Function TempPath() As String
        Return Path.Combine(Path.GetTempPath(), "fkme-" & Guid.NewGuid().ToString("N") & ".bin")
    End Function

    ''' <summary>
    ''' Writes a copy of the template, changed by edit, to a new temporary file.
    ''' </summary>
    Public Function MakeBin(edit As Action(Of CFormatAB)) As String
        Dim c = LoadBin(TemplatePath)
        edit(c)
        Dim p = TempPath()
        c.Save(File.Create(p))
        Return p
    End Function

    Public Function LoadBin(p As String) As CFormatAB
        Dim c As New CFormatAB
        c.Load(File.OpenRead(p))
        Return c
    End Function
End Module
