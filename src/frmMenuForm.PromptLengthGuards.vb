' Four TextChanged handlers share one pattern for prompt boxes 5 to 8. A trailing comma sets the
' field mR to Chr(11). Any edit whose Encoding.Default byte count exceeds 16 is undone by
' restoring the text kept in the box's Tag.
Partial Public Class frmMenuForm
    Private Sub Prompt5_TextChanged(sender As Object, e As System.EventArgs) Handles Prompt5.TextChanged
        ' Guards the Substring below, which would throw on empty text because its start index
        ' would be -1.
        If Prompt5.Text.Length <> 0 Then
            If Prompt5.Text.Substring(Prompt5.Text.Length - 1, 1) = "," Then
                mR = Chr(11)
            End If
        End If
        'ensure maximum length of 16
        If System.Text.Encoding.Default.GetBytes(Prompt5.Text).Length > 16 Then
            ' Restoring Tag raises TextChanged again, and since that text fits, the Else branch
            ' stores it again. For example, typing a 17th single-byte character reverts the box to
            ' the previous 16.
            Prompt5.Text = Prompt5.Tag
            ' Assigning Text moves the caret, so it is put back at the end.
            Prompt5.SelectionStart = Prompt5.Text.Length
        Else
            ' Tag holds the last accepted value, which the next over-long edit falls back to.
            Prompt5.Tag = Prompt5.Text
        End If
    End Sub

    Private Sub Prompt6_TextChanged(sender As Object, e As System.EventArgs) Handles Prompt6.TextChanged
        If Prompt6.Text.Length <> 0 Then
            If Prompt6.Text.Substring(Prompt6.Text.Length - 1, 1) = "," Then
                mR = Chr(11)
            End If
        End If
        'ensure maximum length of 16
        If System.Text.Encoding.Default.GetBytes(Prompt6.Text).Length > 16 Then
            Prompt6.Text = Prompt6.Tag
            Prompt6.SelectionStart = Prompt6.Text.Length
        Else
            Prompt6.Tag = Prompt6.Text
        End If
    End Sub

    Private Sub Prompt7_TextChanged(sender As Object, e As System.EventArgs) Handles Prompt7.TextChanged
        If Prompt7.Text.Length <> 0 Then
            If Prompt7.Text.Substring(Prompt7.Text.Length - 1, 1) = "," Then
                mR = Chr(11)
            End If
        End If
        'ensure maximum length of 16
        If System.Text.Encoding.Default.GetBytes(Prompt7.Text).Length > 16 Then
            Prompt7.Text = Prompt7.Tag
            Prompt7.SelectionStart = Prompt7.Text.Length
        Else
            Prompt7.Tag = Prompt7.Text
        End If
    End Sub

    Private Sub Prompt8_TextChanged(sender As Object, e As System.EventArgs) Handles Prompt8.TextChanged
        If Prompt8.Text.Length <> 0 Then
            If Prompt8.Text.Substring(Prompt8.Text.Length - 1, 1) = "," Then
                mR = Chr(11)
            End If
        End If
        'ensure maximum length of 16
        If System.Text.Encoding.Default.GetBytes(Prompt8.Text).Length > 16 Then
            ' Bytes, not characters, are counted, so a character that encodes to several bytes
            ' uses more of the 16.
            Prompt8.Text = Prompt8.Tag
            Prompt8.SelectionStart = Prompt8.Text.Length
        Else
            Prompt8.Tag = Prompt8.Text
        End If
    End Sub
End Class
