''' <summary>
''' Uses the form's title text as an input buffer for a sixteen-key pad: key buttons append
''' characters, Back and Clear edit the buffer, and Enter copies it into mKeyC and closes the form,
''' which empties the buffer again.
''' </summary>
Public Class sfrmPad
    Private Sub BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTA.Click, BT0.Click, BT1.Click, BT2.Click, BT3.Click, BT4.Click, BT5.Click, BT6.Click, BT7.Click, BTF.Click, BTE.Click, BTD.Click, BTC.Click, BTB.Click, BT9.Click, BT8.Click
        ' Takes the third character of the button's name, so "BT7" appends "7" and "BTA" appends
        ' "A".
        Me.Text = Me.Text & Mid(sender.name, 3, 1)
    End Sub

    Private Sub BTBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTBack.Click
        ' Substring would be given a length of -1 on an empty buffer and throw.
        If Me.Text = "" Then Exit Sub
        Me.Text = Me.Text.Substring(0, Me.Text.Length - 1)
    End Sub

    Private Sub BTCLR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTCLR.Click
        Me.Text = ""
    End Sub

    Private Sub BTEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTEnter.Click
        ' Must be copied before the next line clears the buffer.
        mKeyC = Me.Text
        Me.Text = ""
        Me.Close()
    End Sub

    Private Sub sfrmPad_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Text = ""
    End Sub
End Class
