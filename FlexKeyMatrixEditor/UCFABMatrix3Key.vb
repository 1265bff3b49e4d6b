''' <summary>
''' Lets the user pick the key code held in one FormatABG.Matrix3 slot, with the slot number given
''' by the hex text in Tag. Focus drives the view: cboKey_Enter fills cboKey with every SKKeyName
''' entry, and cboKey_Leave calls LoadData, which rebuilds it as a single item for the stored code.
''' Both refills change the selection, so they set IsInInit and cboKey_SelectedIndexChanged ignores
''' them.
''' </summary>
Public Class UCFABMatrix3Key

    Private IsInInit As Boolean

    Private Sub UCFABMatrix3Key_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cboKey_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKey.SelectedIndexChanged
        If FormatABG Is Nothing Then Exit Sub
        ' Only user picks reach the matrix. A cleared list, with index -1, is skipped as well.
        If IsInInit = False And cboKey.SelectedIndex <> -1 Then
            FormatABG.Matrix3(CInt("&H" + Me.Tag)) = cboKey.SelectedIndex
        End If
    End Sub

    Public Sub LoadData()
        If FormatABG Is Nothing Then Exit Sub

        IsInInit = True
        Dim iKeyCode As Integer
        If Me.Tag Is Nothing Then
            iKeyCode = 0
        Else
            iKeyCode = FormatABG.Matrix3(CInt("&H" + Me.Tag))
        End If

        cboKey.BeginUpdate()
        cboKey.Items.Clear()
        If FormatABG.SKKeyName(iKeyCode) IsNot Nothing Then
            cboKey.Items.Add(FormatABG.SKKeyName(iKeyCode))
        Else
            cboKey.Items.Add("SKKey" + Hex(iKeyCode))
        End If
        cboKey.EndUpdate()
        ' Index 0 is the only item, and IsInInit stops it being stored as key code 0.
        cboKey.SelectedIndex = 0
        IsInInit = False
    End Sub


    Private Sub cboKey_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKey.Enter
        IsInInit = True
        Dim iKeyCode As Integer
        If Me.Tag Is Nothing Then
            iKeyCode = 0
        Else
            iKeyCode = FormatABG.Matrix3(CInt("&H" + Me.Tag))
        End If

        ' The list is cleared before BeginUpdate, so the old single item is gone even when
        ' SKKeyName is Nothing.
        cboKey.Items.Clear()
        If FormatABG.SKKeyName IsNot Nothing Then
            cboKey.BeginUpdate()
            For i As Integer = 0 To FormatABG.SKKeyName.Length - 1
                If FormatABG.SKKeyName(i) IsNot Nothing Then
                    cboKey.Items.Add(FormatABG.SKKeyName(i))
                Else
                    cboKey.Items.Add("SKKey" + Hex(i))
                End If
            Next
            cboKey.EndUpdate()

            If Me.Tag IsNot Nothing Then
                cboKey.SelectedIndex = iKeyCode
            End If
        End If
        IsInInit = False
    End Sub

    Private Sub cboKey_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKey.Leave
        LoadData()
    End Sub
End Class
