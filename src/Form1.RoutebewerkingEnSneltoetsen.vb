Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts Timer3 ticks since a key-assignment prompt started; reset to 0 by each prompt button.
    ''' </summary>
    Dim teller As Integer
    ''' <summary>
    ''' True after TextBox2_TextChanged found a series row for the typed number and listed at least
    ''' one stop; False when the last row checked did not match.
    ''' </summary>
    Dim geldig As Boolean

    ''' <summary>
    ''' GetAsyncKeyState returns nonzero while the key is down, so the Boolean conversions in
    ''' Timer2_Tick treat any nonzero result as pressed.
    ''' </summary>
    Private Declare Function GetKeyPress Lib "user32" Alias "GetAsyncKeyState" (ByVal key As Integer) As Integer

    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer4 As System.Windows.Forms.Timer

    Private Sub Timer2_Tick(sender As Object, e As System.EventArgs) Handles Timer2.Tick

        ' Nothing fires while Ctrl is held or when neither simulator process name is
        ' running; a key held across several ticks fires again on each tick.
        If GetKeyPress(Keys.ControlKey) = 0 And (IsProcessRunning("Train Simulator") Or IsProcessRunning("Trein Simulator")) Then


            ' The three hotkey codes are read from label text on every tick, so the labels must
            ' always hold integer key codes or CInt throws.
            Dim omroepknop As Boolean = GetKeyPress(CInt(Label31.Text))
            Dim herhaling As Boolean = GetKeyPress(CInt(Label30.Text))
            Dim aankondigingknop As Boolean = GetKeyPress(CInt(Label28.Text))

            '*** SPECIAAL ***
            Dim num4 As Boolean = GetKeyPress(Keys.NumPad4)
            Dim num5 As Boolean = GetKeyPress(Keys.NumPad5)
            Dim num6 As Boolean = GetKeyPress(Keys.NumPad6)
            Dim num7 As Boolean = GetKeyPress(Keys.NumPad7)
            Dim num8 As Boolean = GetKeyPress(Keys.NumPad8)
            Dim num9 As Boolean = GetKeyPress(Keys.NumPad9)

            ' The ElseIf chain gives one action per tick, in this priority: omroep, herhaling,
            ' aankondiging, then numpad 4 to 9.
            If omroepknop = True Then
                ' Advancing stops at the last stop: with 5 stops and index 4 selected, nothing is
                ' announced.
                If ComboBox1.SelectedIndex >= 0 And ComboBox1.SelectedIndex <> ComboBox1.Items.Count - 1 Then


                    ' The index moves before omroep runs, so the announcement is for the stop just
                    ' reached.
                    ComboBox1.SelectedIndex = ComboBox1.SelectedIndex + 1


                    '*** VERDER ALS ***
                    If RadioButton4.Checked = True And CheckBox2.Checked = True And isgeldig(TextBox2.Text) = True Then
                        ' omroep(1) is used only when the continue-as mode is chosen, enabled and
                        ' TextBox2 holds a number isgeldig accepts; every other case uses
                        ' omroep(0).
                        omroep(1)
                    Else
                        omroep(0)
                    End If


                    ' On reaching the last stop in RadioButton3 mode, the train number goes up by
                    ' one, e.g. 3547 becomes 3548; a non-numeric TextBox1 makes CDbl throw.
                    If RadioButton3.Checked = True And ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 Then
                        TextBox1.Text = CDbl(TextBox1.Text) + 1
                    End If

                    If RadioButton4.Checked = True And ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 And isgeldig(TextBox2.Text) = True Then

                        ' The continue-as number becomes the current number, and clearing TextBox2
                        ' fires TextBox2_TextChanged, which empties CheckedListBox2 before
                        ' rijdverderals runs.
                        TextBox1.Text = TextBox2.Text
                        TextBox2.Text = Nothing
                        ' CheckBox3 decides which mode follows the switch: RadioButton3
                        ' (increment) when checked, RadioButton5 otherwise.
                        If CheckBox3.Checked = True Then
                            RadioButton3.Checked = True
                        Else
                            RadioButton5.Checked = True

                        End If


                        If CheckBox2.Checked = True Then
                            rijdverderals()

                        End If
                    End If

                End If
            ElseIf herhaling = True Then
                ' Repeat re-announces the current stop with omroep(0) and works on the last stop
                ' too, unlike the other two keys.
                If ComboBox1.SelectedIndex >= 0 Then
                    omroep(0)
                End If
            ElseIf aankondigingknop = True Then
                If ComboBox1.SelectedIndex >= 0 And ComboBox1.SelectedIndex <> ComboBox1.Items.Count - 1 Then
                    aankondiging()

                End If

            ElseIf num4 = True Then
                speciaalomr(ComboBox5.SelectedIndex)
            ElseIf num5 = True Then
                speciaalomr(ComboBox4.SelectedIndex)
            ElseIf num6 = True Then
                speciaalomr(ComboBox3.SelectedIndex)
            ElseIf num7 = True Then
                speciaalomr(ComboBox8.SelectedIndex)
            ElseIf num8 = True Then
                speciaalomr(ComboBox7.SelectedIndex)
            ElseIf num9 = True Then
                speciaalomr(ComboBox6.SelectedIndex)

            End If
        End If
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

        ' Only the ASCII digits 0 to 9 and backspace (8) get through; every other character is
        ' marked handled and dropped.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
        ' Any key press, even a rejected one, switches to RadioButton4, the continue-as mode.
        RadioButton4.Checked = True
    End Sub

    Private Sub CheckedListBox1_RightToLeftChanged(sender As Object, e As System.EventArgs) Handles CheckedListBox1.RightToLeftChanged

    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged

        ' Mirrors the selected stop into ComboBox10, so Button1 offers that stop as the one to
        ' insert.
        ComboBox10.SelectedItem = CheckedListBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Stores the special-announcement choice in the num4 setting; the five handlers below follow
    ''' the same combo-to-setting pairing that Timer2_Tick uses for the numpad keys.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        My.Settings.num4 = ComboBox5.SelectedIndex

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        My.Settings.num5 = ComboBox4.SelectedIndex

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        My.Settings.num6 = ComboBox3.SelectedIndex

    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged

        My.Settings.num7 = ComboBox8.SelectedIndex

    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        My.Settings.num8 = ComboBox7.SelectedIndex

    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        My.Settings.num9 = ComboBox6.SelectedIndex

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        If ComboBox10.SelectedIndex > -1 Then

            ' Inserts just after the current selection, or at position 0 when nothing is selected
            ' (SelectedIndex -1), then checks and selects the new entry.
            CheckedListBox1.Items.Insert(CheckedListBox1.SelectedIndex + 1, ComboBox10.SelectedItem)
            CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex + 1, True)
            CheckedListBox1.SelectedIndex = CheckedListBox1.SelectedIndex + 1


        End If

        ' ComboBox1 is rebuilt from the checked stops only, in list order; every handler that
        ' edits CheckedListBox1 repeats this loop so the hotkey sequence stays in step.
        ComboBox1.Items.Clear()
        For i = 0 To CheckedListBox1.Items.Count - 1
            If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
            End If
        Next
        ' While Label10 still shows the prompt text, choosing index 1 in ComboBox11 also replaces
        ' that text through ComboBox11_SelectedIndexChanged.
        If Label10.Text = "Voer treinnummer in" Then
            ComboBox11.SelectedIndex = 1
        End If


        ' Setting index 0 throws when no stop is checked, so the empty case is swallowed and
        ' ComboBox1 stays without a selection.
        Try
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception
        End Try


    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click

        If CheckedListBox1.SelectedIndex > -1 Then
            Dim stopindex As Integer = CheckedListBox1.SelectedIndex
            CheckedListBox1.Items.Remove(CheckedListBox1.SelectedItem)
            ' Keeps the selection at the same position, or on the new last item when the removed
            ' one was last: removing index 4 of 5 selects 3; removing the only item selects -1.
            If CheckedListBox1.Items.Count - 1 < stopindex Then
                CheckedListBox1.SelectedIndex = CheckedListBox1.Items.Count - 1
            Else
                CheckedListBox1.SelectedIndex = stopindex
            End If

        End If


        ComboBox1.Items.Clear()
        For i = 0 To CheckedListBox1.Items.Count - 1
            If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
            End If
        Next

        Try
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click

        Try
            Dim index As Integer = CheckedListBox1.SelectedIndex
            Dim ItemName As Object
            ItemName = CheckedListBox1.SelectedItem
            Dim Cstate As Boolean

            ' The CheckState converts to Boolean, so Checked and Indeterminate become True; with
            ' no selection the index is -1, this throws, and the Catch skips the move.
            Cstate = CheckedListBox1.GetItemCheckState(index)

            ' Moves the item up one place by removal and reinsertion, then restores its check
            ' state, which Insert does not carry over; the first item is left in place.
            If ItemName IsNot Nothing And CheckedListBox1.SelectedIndex > 0 Then
                CheckedListBox1.Items.RemoveAt(index)
                CheckedListBox1.Items.Insert(index - 1, ItemName)
                CheckedListBox1.SelectedItem = ItemName
                CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, Cstate)
            End If
        Catch ex As Exception

        End Try

        ComboBox1.Items.Clear()
        For i = 0 To CheckedListBox1.Items.Count - 1
            If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
            End If
        Next

        Try
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        Try
            Dim index As Integer = CheckedListBox1.SelectedIndex
            Dim ItemName As Object
            ItemName = CheckedListBox1.SelectedItem
            Dim Cstate As Boolean

            Cstate = CheckedListBox1.GetItemCheckState(index)

            ' Same as the move-up handler, but moves one place down and leaves the last item in
            ' place.
            If ItemName IsNot Nothing And CheckedListBox1.SelectedIndex < CheckedListBox1.Items.Count - 1 Then
                CheckedListBox1.Items.RemoveAt(index)
                CheckedListBox1.Items.Insert(index + 1, ItemName)
                CheckedListBox1.SelectedItem = ItemName
                CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, Cstate)
            End If
        Catch ex As Exception

        End Try

        ComboBox1.Items.Clear()
        For i = 0 To CheckedListBox1.Items.Count - 1
            If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
            End If
        Next
        Try
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        ' Label10 always shows the text of the chosen ComboBox11 entry.
        Label10.Text = ComboBox11.SelectedItem
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click


        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The file's first line is the ComboBox11 index, followed by one line per stop as
            ' converted by wave, unchecked stops included; check states are not written.
            RichTextBox1.Text = ComboBox11.SelectedIndex

            For i = 0 To CheckedListBox1.Items.Count - 1
                RichTextBox1.Text = RichTextBox1.Text & vbNewLine & wave(CheckedListBox1.Items(i))
            Next

            RichTextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            RichTextBox1.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)

            Dim regel = 0
            Dim fout = 0
            ' Validation: the file must not be empty, the first line must be numeric and below 7
            ' (ComboBox11's seven types), every later line numeric and below 999, so a blank line
            ' or a value like 1045 rejects the whole file.
            If RichTextBox1.Lines.Length = 0 Then fout = 1
            For i = 0 To RichTextBox1.Lines.Length - 1
                If regel = 0 Then


                    If IsNumeric(RichTextBox1.Lines(i)) Then
                        If Not RichTextBox1.Lines(i) < 7 Then
                            fout = 1
                        End If
                    Else
                        fout = 1
                    End If
                Else
                    If IsNumeric(RichTextBox1.Lines(i)) Then
                        If Not RichTextBox1.Lines(i) < 999 Then
                            fout = 1
                        End If
                    Else
                        fout = 1
                    End If
                End If
                regel = regel + 1
            Next
            If fout = 1 Then
                MessageBox.Show("Gekozen bestand is geen geldig Reizigers Informatie Systeem bestand!", "Fout!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else


                ' Only reached when every line passed, so the first line converts to a ComboBox11
                ' index.
                ComboBox11.SelectedIndex = RichTextBox1.Lines(0)

                CheckedListBox1.Items.Clear()
                For i = 1 To RichTextBox1.Lines.Length - 1

                    ' Lines for which waveinv returns Nothing are skipped; every loaded stop is
                    ' added checked.
                    If Not waveinv(RichTextBox1.Lines(i)) = Nothing Then
                        CheckedListBox1.Items.Add(waveinv(RichTextBox1.Lines(i)), True)
                    End If

                Next

                ComboBox1.Items.Clear()
                For i = 0 To CheckedListBox1.Items.Count - 1
                    If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                        ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
                    End If
                Next

                Try
                    ComboBox1.SelectedIndex = 0
                Catch ex As Exception
                End Try


            End If

        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the link with the system's default handler; the mail link below works the same
        ' way.
        System.Diagnostics.Process.Start("http://www.railcommunity.example")

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        System.Diagnostics.Process.Start("mailto:contact@mail.example")

    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        ' Replaces the displayed text with the verkortinginv form of the chosen item.
        ComboBox12.Text = verkortinginv(ComboBox12.SelectedItem)
    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Label29.Text = "Druk nu de gewenste toets in voor ""Aankondiging""!"
        ' The three prompt buttons differ only in the prompt text and the instellen value they
        ' set.
        instellen = 3
        teller = 0
        Timer3.Start()


    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Label29.Text = "Druk nu de gewenste toets in voor ""Herhaling""!"
        instellen = 2
        teller = 0
        Timer3.Start()


    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        Label29.Text = "Druk nu de gewenste toets in voor ""Omroep""!"
        instellen = 1
        teller = 0
        Timer3.Start()


    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick

        ' Ticks 0 to 10 toggle the prompt between red and black, 11 flips in all; from teller 11
        ' on, each tick clears instellen and the prompt.
        If teller > 10 Then
            instellen = 0
            Label29.ForeColor = Color.Black
            Label29.Text = ""
        Else
            If Label29.ForeColor = Color.Red Then
                Label29.ForeColor = Color.Black
            Else
                Label29.ForeColor = Color.Red

            End If
        End If
        teller = teller + 1

    End Sub

    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged

        CheckedListBox2.Items.Clear()
        ' Up to two characters only disable GroupBox9; longer numbers are matched by series, e.g.
        ' 3547 looks for the row whose column 0 is 3500.
        If TextBox2.Text.Length > 2 Then
            Dim sleutel As String = TextBox2.Text.Substring(0, TextBox2.Text.Length - 2) & "00"

            ' Only rows 0 to 98 are searched, and each non-matching row sets geldig to False, so
            ' it stays False when no row matches.
            For i = 0 To 98
                If treinseries(i, 0) = sleutel Then
                    ' Even numbers list columns 2 upward and leave the whole handler at the first
                    ' empty cell; odd numbers list from column 30 down, skipping empty cells, so
                    ' the route is shown reversed.
                    If TextBox2.Text Mod 2 = 0 Then
                        For v = 2 To 30

                            If treinseries(i, v) = Nothing Then
                                Exit Sub
                            Else
                                CheckedListBox2.Items.Add(verkorting(treinseries(i, v)))
                                For j = 0 To CheckedListBox2.Items.Count - 1
                                    CheckedListBox2.SetItemChecked(j, True)
                                Next
                                geldig = True
                            End If
                        Next
                    Else
                        For x = 30 To 2 Step -1
                            If Not treinseries(i, x) = Nothing Then
                                CheckedListBox2.Items.Add(verkorting(treinseries(i, x)))
                                For j = 0 To CheckedListBox2.Items.Count - 1
                                    CheckedListBox2.SetItemChecked(j, True)
                                Next
                                geldig = True
                            End If
                        Next
                    End If
                    Exit For
                Else
                    geldig = False
                End If
            Next
        Else
            GroupBox9.Enabled = False
        End If
    End Sub

    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        Timer4.Start()
    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        Timer4.Stop()
    End Sub

    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick

        ' Carries seconds into minutes into hours and wraps after 23:59:59 to 00:00:00.
        If NumericUpDown5.Value < 59 Then
            NumericUpDown5.Value = NumericUpDown5.Value + 1
        Else
            NumericUpDown5.Value = 0
            If NumericUpDown4.Value < 59 Then
                NumericUpDown4.Value = NumericUpDown4.Value + 1
            Else
                NumericUpDown4.Value = 0
                If NumericUpDown3.Value < 23 Then
                    NumericUpDown3.Value = NumericUpDown3.Value + 1
                Else
                    NumericUpDown3.Value = 0

                End If

            End If
        End If
        ' Chooses the time of day by hour: 0–3 and 18–23 give index 2, 4–11 give 0, 12–17 give 1,
        ' so 13:05 selects 1; ComboBox2 must hold at least three items or this throws.
        If NumericUpDown3.Value < 4 Then
            ComboBox2.SelectedIndex = 2
        ElseIf NumericUpDown3.Value < 12 Then
            ComboBox2.SelectedIndex = 0
        ElseIf NumericUpDown3.Value < 18 Then
            ComboBox2.SelectedIndex = 1
        Else
            ComboBox2.SelectedIndex = 2

        End If


    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        ' The six special-announcement buttons call speciaalomr with the same combo boxes as
        ' numpad keys 4 to 9 in Timer2_Tick.
        speciaalomr(ComboBox5.SelectedIndex)
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        speciaalomr(ComboBox4.SelectedIndex)
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        speciaalomr(ComboBox3.SelectedIndex)
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        speciaalomr(ComboBox8.SelectedIndex)

    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        speciaalomr(ComboBox7.SelectedIndex)

    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click

        speciaalomr(ComboBox6.SelectedIndex)

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

End Class
