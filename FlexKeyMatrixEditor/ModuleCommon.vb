''' <summary>
''' Holds app-wide state, a file name and one CFormatAB, and starts the app by running FrmFormatAB.
''' </summary>
Module Common

    Public Const FormatABTplFileName As String = "FormatABTpl-SK5216.bin"

    Public FileNameG As String
    Public FormatABG As New CFormatAB

    <STAThread()>
    Public Sub main()
        Application.EnableVisualStyles()
        Application.Run(New FrmFormatAB)
    End Sub

End Module
