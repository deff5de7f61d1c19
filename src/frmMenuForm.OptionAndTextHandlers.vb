' Keeps the enabled state of dependent options in step with the check boxes and radio buttons that
' govern them, and limits caption, item and prompt text boxes to 16 bytes each. Parent check boxes
' enable or disable their child controls, and some parents also choose one of two text box and
' button pairs from a radio button, giving the active button ImageList1 image 1 and the inactive
' one image 0. Four check boxes that sit under different parents are linked, so checking or
' clearing any one of them does the same to the other three. ComboBox2's index decides how many of
' eight ofs, lth and kf rows are usable, while fp0 and fp1 also govern the ofs fields, TextBox24,
' TextBox25 and Label86. Each limited text box keeps its last accepted text in Tag and goes back
' to it when an edit goes over the limit, and a trailing comma sets the shared mR field.
Partial Public Class frmMenuForm
    ''' <summary>
    ''' Enabled only controls whether the user can change GroupBox9, CheckBox29 and CheckBox28.
    ''' Their Checked values stay as they were when this box is cleared, so code that reads them
    ''' later still sees the earlier choices. The same holds for every parent box below.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            GroupBox9.Enabled = True
            CheckBox29.Enabled = True
            CheckBox28.Enabled = True
        Else
            GroupBox9.Enabled = False
            CheckBox29.Enabled = False
            CheckBox28.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same parent and child rule as CheckBox30, with CheckBox31 as the only child.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked = True Then
            CheckBox31.Enabled = True
        Else
            CheckBox31.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' CheckBox33 and both GroupBox10 and GroupBox11 follow this box, and controls inside a
    ''' disabled group box are disabled along with it.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked = True Then
            CheckBox33.Enabled = True
            GroupBox11.Enabled = True
            GroupBox10.Enabled = True
        Else
            CheckBox33.Enabled = False
            GroupBox11.Enabled = False
            GroupBox10.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule, with CheckBox35 and GroupBox12 as the children.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked = True Then
            CheckBox35.Enabled = True
            GroupBox12.Enabled = True
        Else
            CheckBox35.Enabled = False
            GroupBox12.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Besides enabling CheckBox23, CheckBox22 and GroupBox8, this picks which text box and button
    ''' pair is live. It reads RadioButton1 each time the box is checked, so checking it again
    ''' brings back the pair that matches the current radio even though the Else branch switched
    ''' both pairs off.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged

        If CheckBox24.Checked = True Then
            CheckBox23.Enabled = True
            CheckBox22.Enabled = True
            GroupBox8.Enabled = True

            ' Any state other than RadioButton1 checked, including neither radio checked, selects
            ' TextBox2 and Button38. The two branches give exactly the states that
            ' RadioButton1_Click and RadioButton2_Click set.
            If RadioButton1.Checked = True Then
                TextBox1.Enabled = True
                Button37.Enabled = True
                ' Image index 1 marks the active button and index 0 the inactive one. Every
                ' handler here uses this pairing, so ImageList1 must hold at least two images or
                ' these lines throw.
                Button37.Image = ImageList1.Images(1)
                TextBox2.Enabled = False
                Button38.Enabled = False
                Button38.Image = ImageList1.Images(0)
            Else
                TextBox1.Enabled = False
                Button37.Enabled = False
                Button37.Image = ImageList1.Images(0)
                TextBox2.Enabled = True
                Button38.Enabled = True
                Button38.Image = ImageList1.Images(1)
            End If
        Else
            CheckBox23.Enabled = False
            CheckBox22.Enabled = False
            GroupBox8.Enabled = False

            'disabilito sempre tutto, lo reattivero al prossimo ciclo selezionando la checkbox
            TextBox1.Enabled = False
            Button37.Enabled = False
            Button37.Image = ImageList1.Images(0)
            TextBox2.Enabled = False
            Button38.Enabled = False
            Button38.Image = ImageList1.Images(0)
        End If

    End Sub

    ''' <summary>
    ''' CheckBox41 is one of the children here. It is also linked to CheckBox46, CheckBox51 and
    ''' CheckBox55 under CheckBox48, CheckBox52 and CheckBox57, so toggling it can change boxes in
    ''' sections whose parent is cleared.
    ''' </summary>
    Private Sub CheckBox43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged
        If CheckBox43.Checked = True Then
            CheckBox41.Enabled = True
            CheckBox38.Enabled = True
            CheckBox39.Enabled = True
            CheckBox42.Enabled = True
            CheckBox40.Enabled = True
        Else
            CheckBox41.Enabled = False
            CheckBox38.Enabled = False
            CheckBox39.Enabled = False
            CheckBox42.Enabled = False
            CheckBox40.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule, with four children; CheckBox46 is one of the linked four.
    ''' </summary>
    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If CheckBox48.Checked = True Then
            CheckBox46.Enabled = True
            CheckBox45.Enabled = True
            CheckBox44.Enabled = True
            CheckBox47.Enabled = True
        Else
            CheckBox46.Enabled = False
            CheckBox45.Enabled = False
            CheckBox44.Enabled = False
            CheckBox47.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule; CheckBox51, one of the linked four, is a child here alongside GroupBox13.
    ''' </summary>
    Private Sub CheckBox52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox52.CheckedChanged
        If CheckBox52.Checked = True Then
            CheckBox51.Enabled = True
            CheckBox50.Enabled = True
            CheckBox49.Enabled = True
            GroupBox13.Enabled = True

        Else
            CheckBox51.Enabled = False
            CheckBox50.Enabled = False
            CheckBox49.Enabled = False
            GroupBox13.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule; CheckBox55, the last of the linked four, is a child here.
    ''' </summary>
    Private Sub CheckBox57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox57.CheckedChanged
        If CheckBox57.Checked = True Then
            CheckBox55.Enabled = True
            CheckBox54.Enabled = True
            CheckBox53.Enabled = True
            CheckBox56.Enabled = True
        Else
            CheckBox55.Enabled = False
            CheckBox54.Enabled = False
            CheckBox53.Enabled = False
            CheckBox56.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for CheckBox75, CheckBox74 and CheckBox87.
    ''' </summary>
    Private Sub CheckBox76_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox76.CheckedChanged
        If CheckBox76.Checked = True Then
            CheckBox75.Enabled = True
            CheckBox74.Enabled = True
            CheckBox87.Enabled = True
        Else
            CheckBox75.Enabled = False
            CheckBox74.Enabled = False
            CheckBox87.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same structure as CheckBox24. RadioButton4 chooses between TextBox4 with Button40 and
    ''' TextBox3 with Button39, and RadioButton4_Click and RadioButton3_Click give the same two
    ''' states when the user clicks a radio.
    ''' </summary>
    Private Sub CheckBox80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox80.CheckedChanged
        If CheckBox80.Checked = True Then
            CheckBox79.Enabled = True
            CheckBox77.Enabled = True
            CheckBox78.Enabled = True
            GroupBox14.Enabled = True


            ' Any state other than RadioButton4 checked, including neither radio checked, makes
            ' TextBox3 and Button39 the live pair.
            If RadioButton4.Checked = True Then
                TextBox4.Enabled = True
                Button40.Enabled = True
                Button40.Image = ImageList1.Images(1)
                TextBox3.Enabled = False
                Button39.Enabled = False
                Button39.Image = ImageList1.Images(0)
            Else
                TextBox4.Enabled = False
                Button40.Enabled = False
                Button40.Image = ImageList1.Images(0)
                TextBox3.Enabled = True
                Button39.Enabled = True
                Button39.Image = ImageList1.Images(1)
            End If
        Else
            CheckBox79.Enabled = False
            CheckBox77.Enabled = False
            CheckBox78.Enabled = False
            GroupBox14.Enabled = False

            'disabilito sempre tutto, lo reattivero al prossimo ciclo selezionando la checkbox
            TextBox4.Enabled = False
            Button40.Enabled = False
            Button40.Image = ImageList1.Images(0)
            TextBox3.Enabled = False
            Button39.Enabled = False
            Button39.Image = ImageList1.Images(0)
        End If
    End Sub

    ''' <summary>
    ''' Same structure again, keyed on RadioButton6: checked selects TextBox6 and Button42, anything
    ''' else selects TextBox5 and Button41.
    ''' </summary>
    Private Sub CheckBox83_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox83.CheckedChanged
        If CheckBox83.Checked = True Then
            CheckBox82.Enabled = True
            CheckBox81.Enabled = True
            GroupBox15.Enabled = True


            If RadioButton6.Checked = True Then
                TextBox6.Enabled = True
                Button42.Enabled = True
                Button42.Image = ImageList1.Images(1)
                TextBox5.Enabled = False
                Button41.Enabled = False
                Button41.Image = ImageList1.Images(0)
            Else
                TextBox6.Enabled = False
                Button42.Enabled = False
                Button42.Image = ImageList1.Images(0)
                TextBox5.Enabled = True
                Button41.Enabled = True
                Button41.Image = ImageList1.Images(1)
            End If
        Else
            CheckBox82.Enabled = False
            CheckBox81.Enabled = False

            GroupBox15.Enabled = False

            'disabilito sempre tutto, lo reattivero al prossimo ciclo selezionando la checkbox
            TextBox6.Enabled = False
            Button42.Enabled = False
            Button42.Image = ImageList1.Images(0)
            TextBox5.Enabled = False
            Button41.Enabled = False
            Button41.Image = ImageList1.Images(0)

        End If
    End Sub

    ''' <summary>
    ''' Keyed on RadioButton8. RadioButton8_Click and RadioButton7_Click give the same two states
    ''' when clicked.
    ''' </summary>
    Private Sub CheckBox86_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox86.CheckedChanged
        If CheckBox86.Checked = True Then
            CheckBox85.Enabled = True
            CheckBox84.Enabled = True
            GroupBox16.Enabled = True

            If RadioButton8.Checked = True Then
                TextBox8.Enabled = True
                Button61.Enabled = True
                Button61.Image = ImageList1.Images(1)
                TextBox7.Enabled = False
                Button60.Enabled = False
                Button60.Image = ImageList1.Images(0)
            Else
                TextBox8.Enabled = False
                Button61.Enabled = False
                Button61.Image = ImageList1.Images(0)
                TextBox7.Enabled = True
                Button60.Enabled = True
                Button60.Image = ImageList1.Images(1)
            End If

        Else
            CheckBox85.Enabled = False
            CheckBox84.Enabled = False
            GroupBox16.Enabled = False

            'disabilito sempre tutto, lo reattivero al prossimo ciclo selezionando la checkbox
            TextBox8.Enabled = False
            Button61.Enabled = False
            Button61.Image = ImageList1.Images(0)
            TextBox7.Enabled = False
            Button60.Enabled = False
            Button60.Image = ImageList1.Images(0)
        End If
    End Sub

    ''' <summary>
    ''' Click is handled rather than CheckedChanged, so only a user click or PerformClick switches
    ''' the pair. Setting RadioButton4.Checked in code leaves the pair as it was until the
    ''' CheckBox80 handler runs again.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        TextBox4.Enabled = True
        Button40.Enabled = True

        TextBox3.Enabled = False
        Button39.Enabled = False

        Button40.Image = ImageList1.Images(1)
        Button39.Image = ImageList1.Images(0)
    End Sub

    ''' <summary>
    ''' Mirror of RadioButton4_Click: TextBox3 and Button39 become live and take image 1.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        TextBox4.Enabled = False
        Button40.Enabled = False

        TextBox3.Enabled = True
        Button39.Enabled = True

        Button40.Image = ImageList1.Images(0)
        Button39.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' Pair switch for the CheckBox86 section; it follows the same Click-only rule as
    ''' RadioButton4_Click.
    ''' </summary>
    Private Sub RadioButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        TextBox8.Enabled = True
        Button61.Enabled = True

        TextBox7.Enabled = False
        Button60.Enabled = False

        Button61.Image = ImageList1.Images(1)
        Button60.Image = ImageList1.Images(0)
    End Sub

    ''' <summary>
    ''' Mirror of RadioButton8_Click.
    ''' </summary>
    Private Sub RadioButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        TextBox8.Enabled = False
        Button61.Enabled = False

        TextBox7.Enabled = True
        Button60.Enabled = True

        Button61.Image = ImageList1.Images(0)
        Button60.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' Gives the same state as the RadioButton1 branch of CheckBox24_CheckedChanged.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        TextBox1.Enabled = True
        Button37.Enabled = True
        TextBox2.Enabled = False
        Button38.Enabled = False
        Button37.Image = ImageList1.Images(1)
        Button38.Image = ImageList1.Images(0)
    End Sub

    ''' <summary>
    ''' Gives the same state as the Else branch of CheckBox24_CheckedChanged while that box is
    ''' checked.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        TextBox1.Enabled = False
        Button37.Enabled = False
        TextBox2.Enabled = True
        Button38.Enabled = True
        Button37.Image = ImageList1.Images(0)
        Button38.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' CheckBox41, CheckBox46, CheckBox51 and CheckBox55 act as one setting, because each handler
    ''' copies its own state to the other three. The cascade stops because a CheckBox raises
    ''' CheckedChanged only when Checked actually changes. Example: checking CheckBox41 sets
    ''' CheckBox46, whose handler sets CheckBox51, whose handler sets CheckBox55. Each later
    ''' assignment finds its box already checked, so no further events fire.
    ''' </summary>
    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        If CheckBox41.Checked = True Then
            CheckBox46.Checked = True
            CheckBox51.Checked = True
            CheckBox55.Checked = True
        Else
            CheckBox46.Checked = False
            CheckBox51.Checked = False
            CheckBox55.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring. Adding a fifth linked box means adding it to all four handlers and giving it
    ''' a matching handler of its own.
    ''' </summary>
    Private Sub CheckBox46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox46.CheckedChanged
        If CheckBox46.Checked = True Then
            CheckBox51.Checked = True
            CheckBox41.Checked = True
            CheckBox55.Checked = True
        Else
            CheckBox51.Checked = False
            CheckBox41.Checked = False
            CheckBox55.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring, started from CheckBox51.
    ''' </summary>
    Private Sub CheckBox51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox51.CheckedChanged
        If CheckBox51.Checked = True Then
            CheckBox46.Checked = True
            CheckBox41.Checked = True
            CheckBox55.Checked = True
        Else
            CheckBox46.Checked = False
            CheckBox41.Checked = False
            CheckBox55.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring, started from CheckBox55.
    ''' </summary>
    Private Sub CheckBox55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox55.CheckedChanged
        If CheckBox55.Checked = True Then
            CheckBox46.Checked = True
            CheckBox51.Checked = True
            CheckBox41.Checked = True
        Else
            CheckBox46.Checked = False
            CheckBox51.Checked = False
            CheckBox41.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' SaveCurrentLookup runs before CurrentLookup is overwritten, so at that moment the field
    ''' still names the entry being left. While mFirst is True, nothing is saved before the switch.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If Not mFirst Then
            SaveCurrentLookup()
        End If

        ' SelectedIndex is -1 when nothing is selected, and that value reaches CurrentLookup and
        ' RedrawLookup unchanged.
        CurrentLookup = ComboBox1.SelectedIndex

        RedrawLookup(CurrentLookup)
    End Sub

    ''' <summary>
    ''' The selected index works as a count of usable rows: row k (ofsk, lthk and kfk) is enabled
    ''' only when SelectedIndex is greater than k. Example: index 3 enables rows 0 to 2 and disables
    ''' rows 3 to 7. Index 0, or -1 with nothing selected, disables all eight rows, and index 8 or
    ''' higher enables all of them.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex < 1 Then
            ofs0.Enabled = False
            lth0.Enabled = False
            kf0.Enabled = False
        Else
            ' An active row's ofs field is also gated by fp0, while lth and kf depend on the index
            ' alone. IIf(fp0.Checked, True, False) evaluates to fp0.Checked itself.
            ofs0.Enabled = IIf(fp0.Checked, True, False)
            lth0.Enabled = True
            kf0.Enabled = True
        End If
        If ComboBox2.SelectedIndex < 2 Then
            ofs1.Enabled = False
            lth1.Enabled = False
            kf1.Enabled = False
        Else
            ofs1.Enabled = IIf(fp0.Checked, True, False)
            lth1.Enabled = True
            kf1.Enabled = True
        End If
        If ComboBox2.SelectedIndex < 3 Then
            ofs2.Enabled = False
            lth2.Enabled = False
            kf2.Enabled = False
        Else
            ofs2.Enabled = IIf(fp0.Checked, True, False)
            lth2.Enabled = True
            kf2.Enabled = True
        End If
        If ComboBox2.SelectedIndex < 4 Then
            ofs3.Enabled = False
            lth3.Enabled = False
            kf3.Enabled = False
        Else
            ofs3.Enabled = IIf(fp0.Checked, True, False)
            lth3.Enabled = True
            kf3.Enabled = True
        End If
        If ComboBox2.SelectedIndex < 5 Then
            ofs4.Enabled = False
            lth4.Enabled = False
            kf4.Enabled = False
        Else
            ofs4.Enabled = IIf(fp0.Checked, True, False)
            lth4.Enabled = True
            kf4.Enabled = True
        End If
        If ComboBox2.SelectedIndex < 6 Then
            ofs5.Enabled = False
            lth5.Enabled = False
            kf5.Enabled = False
        Else
            ofs5.Enabled = IIf(fp0.Checked, True, False)
            lth5.Enabled = True
            kf5.Enabled = True
        End If
        If ComboBox2.SelectedIndex < 7 Then
            ofs6.Enabled = False
            lth6.Enabled = False
            kf6.Enabled = False
        Else
            ofs6.Enabled = IIf(fp0.Checked, True, False)
            lth6.Enabled = True
            kf6.Enabled = True
        End If
        If ComboBox2.SelectedIndex < 8 Then
            ofs7.Enabled = False
            lth7.Enabled = False
            kf7.Enabled = False
        Else
            ofs7.Enabled = IIf(fp0.Checked, True, False)
            lth7.Enabled = True
            kf7.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' When checked, lengths are read as a maximum: Label86 shows the max-length wording, all eight
    ''' ofs fields are disabled whatever ComboBox2 says, and TextBox25 accepts input. When cleared,
    ''' the plain length wording comes back, all eight ofs fields are enabled and TextBox25 is
    ''' disabled.
    ''' </summary>
    Private Sub fp1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fp1.CheckedChanged
        If fp1.Checked = True Then
            ' The label language is picked by an exact match on the culture's English name. Any
            ' other culture, including other Chinese locales, gets the English text.
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    Label86.Text = "最大長度"
                Case "Chinese (People's Republic of China)"
                    Label86.Text = "最大长度"
                Case Else
                    Label86.Text = "Max Length"
            End Select
            ofs0.Enabled = False
            ofs1.Enabled = False
            ofs2.Enabled = False
            ofs3.Enabled = False
            ofs4.Enabled = False
            ofs5.Enabled = False
            ofs6.Enabled = False
            ofs7.Enabled = False
            TextBox25.Enabled = True
        Else
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    Label86.Text = "長度"
                Case "Chinese (People's Republic of China)"
                    Label86.Text = "长度"
                Case Else
                    Label86.Text = "Length"
            End Select
            ' Every ofs field is enabled here whatever ComboBox2's index and fp0 are.
            ' fp0_CheckedChanged and ComboBox2_SelectedIndexChanged each work out the ofs state
            ' from their own inputs, so the handler that runs last decides it.
            ofs0.Enabled = True
            ofs1.Enabled = True
            ofs2.Enabled = True
            ofs3.Enabled = True
            ofs4.Enabled = True
            ofs5.Enabled = True
            ofs6.Enabled = True
            ofs7.Enabled = True
            TextBox25.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' TextBox24 follows fp0 directly. The rest works out the label, the ofs fields and TextBox25
    ''' again from fp1's current state each time fp0 changes.
    ''' </summary>
    Private Sub fp0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fp0.CheckedChanged
        If fp0.Checked = True Then
            TextBox24.Enabled = True
        Else
            TextBox24.Enabled = False
        End If
        If fp1.Checked = True Then
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    Label86.Text = "最大長度"
                Case "Chinese (People's Republic of China)"
                    Label86.Text = "最大长度"
                Case Else
                    Label86.Text = "Max Length"
            End Select
            ofs0.Enabled = False
            ofs1.Enabled = False
            ofs2.Enabled = False
            ofs3.Enabled = False
            ofs4.Enabled = False
            ofs5.Enabled = False
            ofs6.Enabled = False
            ofs7.Enabled = False
            TextBox25.Enabled = True
        Else
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    Label86.Text = "長度"
                Case "Chinese (People's Republic of China)"
                    Label86.Text = "长度"
                Case Else
                    Label86.Text = "Length"
            End Select
            ' With fp1 clear, each ofs field uses the same threshold as
            ' ComboBox2_SelectedIndexChanged, without the fp0 gate. Example: index 2 enables ofs0
            ' and ofs1 and disables ofs2 to ofs7.
            ofs0.Enabled = IIf(ComboBox2.SelectedIndex >= 1, True, False)
            ofs1.Enabled = IIf(ComboBox2.SelectedIndex >= 2, True, False)
            ofs2.Enabled = IIf(ComboBox2.SelectedIndex >= 3, True, False)
            ofs3.Enabled = IIf(ComboBox2.SelectedIndex >= 4, True, False)
            ofs4.Enabled = IIf(ComboBox2.SelectedIndex >= 5, True, False)
            ofs5.Enabled = IIf(ComboBox2.SelectedIndex >= 6, True, False)
            ofs6.Enabled = IIf(ComboBox2.SelectedIndex >= 7, True, False)
            ofs7.Enabled = IIf(ComboBox2.SelectedIndex >= 8, True, False)
            TextBox25.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Works as a box that cannot be cleared, because any attempt to uncheck it is undone at once.
    ''' Setting Checked back to True raises CheckedChanged again, and that second call finds the box
    ''' checked and does nothing.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged

        If CheckBox37.Checked = False Then
            CheckBox37.Checked = True
        End If

    End Sub

    'protezione da caratteri non utilizzabili, max 16 byte
    Private Sub tbCaption_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbCaption.TextChanged
        ' The length guard keeps Substring from being called with a start of -1 on empty text. The
        ' comma test runs on every edit and before the byte check, so mR is set to character code
        ' 11 even when the check below then reverts the text. Nothing in this handler resets mR.
        If (tbCaption.Text.Length <> 0) Then
            If (tbCaption.Text.Substring((tbCaption.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        ' Size is counted in bytes of Encoding.Default, not in characters, so how many characters
        ' fit depends on that encoding. With one byte per character, 16 letters pass and a 17th is
        ' rejected. With a double-byte code page, 8 characters of two bytes each already reach the
        ' limit.
        If System.Text.Encoding.Default.GetBytes(tbCaption.Text).Length > 16 Then
            ' Tag holds the last text that passed the check. Writing it back raises TextChanged
            ' again, and since that text fits, the second call takes the Else branch and stores it
            ' in Tag again.
            tbCaption.Text = tbCaption.Tag
            ' Setting Text in code moves the caret, so it is put back at the end of the restored
            ' text.
            tbCaption.SelectionStart = tbCaption.Text.Length
        Else
            ' Accepted text becomes the new fallback. A paste that goes over the limit is dropped
            ' whole, not cut down to 16 bytes.
            tbCaption.Tag = tbCaption.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule as tbCaption: at most 16 bytes in Encoding.Default, reverting to Tag when
    ''' exceeded. tbItem1 to tbItem10 and Prompt1 to Prompt8 each repeat it, so changing the limit
    ''' means changing every copy.
    ''' </summary>
    Private Sub tbItem1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem1.TextChanged
        If (tbItem1.Text.Length <> 0) Then
            If (tbItem1.Text.Substring((tbItem1.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem1.Text).Length > 16 Then
            tbItem1.Text = tbItem1.Tag
            tbItem1.SelectionStart = tbItem1.Text.Length
        Else
            tbItem1.Tag = tbItem1.Text
        End If

    End Sub

    ''' <summary>
    ''' Same 16-byte rule and trailing-comma flag as tbCaption, applied to tbItem2, with its own Tag
    ''' as the fallback.
    ''' </summary>
    Private Sub tbItem2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem2.TextChanged
        If (tbItem2.Text.Length <> 0) Then
            If (tbItem2.Text.Substring((tbItem2.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem2.Text).Length > 16 Then
            tbItem2.Text = tbItem2.Tag
            tbItem2.SelectionStart = tbItem2.Text.Length
        Else
            tbItem2.Tag = tbItem2.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for tbItem3. Like every copy here, it writes the shared mR field, so the last box
    ''' that ended in a comma sets it.
    ''' </summary>
    Private Sub tbItem3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem3.TextChanged
        If (tbItem3.Text.Length <> 0) Then
            If (tbItem3.Text.Substring((tbItem3.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem3.Text).Length > 16 Then
            tbItem3.Text = tbItem3.Tag
            tbItem3.SelectionStart = tbItem3.Text.Length
        Else
            tbItem3.Tag = tbItem3.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for tbItem4.
    ''' </summary>
    Private Sub tbItem4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem4.TextChanged
        If (tbItem4.Text.Length <> 0) Then
            If (tbItem4.Text.Substring((tbItem4.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem4.Text).Length > 16 Then
            tbItem4.Text = tbItem4.Tag
            tbItem4.SelectionStart = tbItem4.Text.Length
        Else
            tbItem4.Tag = tbItem4.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for tbItem5.
    ''' </summary>
    Private Sub tbItem5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem5.TextChanged
        If (tbItem5.Text.Length <> 0) Then
            If (tbItem5.Text.Substring((tbItem5.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem5.Text).Length > 16 Then
            tbItem5.Text = tbItem5.Tag
            tbItem5.SelectionStart = tbItem5.Text.Length
        Else
            tbItem5.Tag = tbItem5.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for tbItem6.
    ''' </summary>
    Private Sub tbItem6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem6.TextChanged
        If (tbItem6.Text.Length <> 0) Then
            If (tbItem6.Text.Substring((tbItem6.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem6.Text).Length > 16 Then
            tbItem6.Text = tbItem6.Tag
            tbItem6.SelectionStart = tbItem6.Text.Length
        Else
            tbItem6.Tag = tbItem6.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for tbItem7.
    ''' </summary>
    Private Sub tbItem7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem7.TextChanged
        If (tbItem7.Text.Length <> 0) Then
            If (tbItem7.Text.Substring((tbItem7.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem7.Text).Length > 16 Then
            tbItem7.Text = tbItem7.Tag
            tbItem7.SelectionStart = tbItem7.Text.Length
        Else
            tbItem7.Tag = tbItem7.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for tbItem8.
    ''' </summary>
    Private Sub tbItem8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem8.TextChanged
        If (tbItem8.Text.Length <> 0) Then
            If (tbItem8.Text.Substring((tbItem8.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem8.Text).Length > 16 Then
            tbItem8.Text = tbItem8.Tag
            tbItem8.SelectionStart = tbItem8.Text.Length
        Else
            tbItem8.Tag = tbItem8.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for tbItem9.
    ''' </summary>
    Private Sub tbItem9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem9.TextChanged
        If (tbItem9.Text.Length <> 0) Then
            If (tbItem9.Text.Substring((tbItem9.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem9.Text).Length > 16 Then
            tbItem9.Text = tbItem9.Tag
            tbItem9.SelectionStart = tbItem9.Text.Length
        Else
            tbItem9.Tag = tbItem9.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for tbItem10.
    ''' </summary>
    Private Sub tbItem10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbItem10.TextChanged
        If (tbItem10.Text.Length <> 0) Then
            If (tbItem10.Text.Substring((tbItem10.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(tbItem10.Text).Length > 16 Then
            tbItem10.Text = tbItem10.Tag
            tbItem10.SelectionStart = tbItem10.Text.Length
        Else
            tbItem10.Tag = tbItem10.Text
        End If

    End Sub

    ''' <summary>
    ''' The prompt boxes use the same 16-byte limit and comma flag as the item boxes, with each Tag
    ''' holding that prompt's last accepted text.
    ''' </summary>
    Private Sub Prompt1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Prompt1.TextChanged
        If (Prompt1.Text.Length <> 0) Then
            If (Prompt1.Text.Substring((Prompt1.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(Prompt1.Text).Length > 16 Then
            Prompt1.Text = Prompt1.Tag
            Prompt1.SelectionStart = Prompt1.Text.Length
        Else
            Prompt1.Tag = Prompt1.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for Prompt2.
    ''' </summary>
    Private Sub Prompt2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Prompt2.TextChanged
        If (Prompt2.Text.Length <> 0) Then
            If (Prompt2.Text.Substring((Prompt2.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(Prompt2.Text).Length > 16 Then
            Prompt2.Text = Prompt2.Tag
            Prompt2.SelectionStart = Prompt2.Text.Length
        Else
            Prompt2.Tag = Prompt2.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for Prompt3.
    ''' </summary>
    Private Sub Prompt3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Prompt3.TextChanged
        If (Prompt3.Text.Length <> 0) Then
            If (Prompt3.Text.Substring((Prompt3.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(Prompt3.Text).Length > 16 Then
            Prompt3.Text = Prompt3.Tag
            Prompt3.SelectionStart = Prompt3.Text.Length
        Else
            Prompt3.Tag = Prompt3.Text
        End If

    End Sub

    ''' <summary>
    ''' Same rule for Prompt4. The revert writes Tag back into Text and raises TextChanged once
    ''' more, which then accepts the restored text.
    ''' </summary>
    Private Sub Prompt4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Prompt4.TextChanged
        If (Prompt4.Text.Length <> 0) Then
            If (Prompt4.Text.Substring((Prompt4.Text.Length - 1), 1) = ",") Then
                mR = Chr(11)
            End If

        End If

        If System.Text.Encoding.Default.GetBytes(Prompt4.Text).Length > 16 Then
            Prompt4.Text = Prompt4.Tag
            Prompt4.SelectionStart = Prompt4.Text.Length
        Else
            Prompt4.Tag = Prompt4.Text
        End If

    End Sub


End Class
