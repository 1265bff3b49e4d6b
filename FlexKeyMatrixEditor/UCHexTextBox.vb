''' <summary>
''' Wraps txtInput as a hex number entry whose parsed value is kept in lValue. Every text change is
''' parsed, and text that fails to parse is replaced by the last good value. Losing focus rewrites
''' the text in its padded form.
''' </summary>
Public Class UCHexTextBox

    Dim lValue As Long

    Public Property Value() As Long
        Get
            Return lValue
        End Get
        Set(ByVal Value As Long)
            ' Setting Value uses the same formatting, so 10 shows as "0A" and reads back as 10.
            txtInput.Text = ValueToHex(Value)
            lValue = CInt("&H" + txtInput.Text)
        End Set
    End Property

    Private Sub txtInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        Try
            If txtInput.TextLength = 0 Then
                lValue = 0
            Else
                lValue = CInt("&H" + txtInput.Text)
            End If
        Catch ex As Exception
            ' This restores the last parsed value and keeps the caret in place. The restored text
            ' parses, so the nested TextChanged call ends without error.
            Dim iCursor As Integer
            iCursor = txtInput.SelectionStart
            txtInput.Text = ValueToHex(lValue)
            txtInput.SelectionStart = iCursor
            txtInput.SelectionLength = 0
        End Try
    End Sub

    Private Function ValueToHex(ByVal data As Long) As String
        ' Pads to at least two digits, so 10 gives "0A" and 300 gives "12C".
        Return Hex(data).PadLeft(2, "0"c)
    End Function

    Private Sub UCHexTextBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        txtInput.Size = Me.Size
    End Sub

    Private Sub txtInput_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.GotFocus
        txtInput.SelectionStart = 0
        txtInput.SelectionLength = txtInput.TextLength
    End Sub

    Private Sub txtInput_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.LostFocus
        txtInput.Text = ValueToHex(lValue)
    End Sub

End Class
