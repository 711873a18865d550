Option Explicit On
Imports System
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a saved hotkey code into the text shown on the settings and help labels, with Dutch
    ''' names for named keys. The whole integer is compared, so a code that carries modifier bits
    ''' (for example Ctrl+A) matches no case and reads "Onbekend". Several keys share a label
    ''' ("Home", "Stop", "Start", "Vorrige"), so a label cannot be mapped back to one key code.
    ''' </summary>
    Function WriteCharFromKeyCode(ByVal KeyCode As Integer) As String

        Select Case KeyCode
            Case Keys.Space
                Return "Spatie"
            Case Keys.PageUp
                Return "Page Up"
            Case Keys.PageDown
                Return "Page Down"
            Case Keys.End
                Return "End"
            Case Keys.Home
                Return "Home"
            Case Keys.Left
                Return "Links"
            Case Keys.Up
                Return "Op"
            Case Keys.Right
                Return "Rechts"
            Case Keys.Down
                Return "Neer"
            Case Keys.Select
                Return "Selecteer"
            Case Keys.Print
                Return "Print"
            Case Keys.Execute
                Return "Uitvoeren"
            Case Keys.Snapshot
                Return "Print Screen"
            Case Keys.Insert
                Return "Insert"
            Case Keys.Delete
                Return "Delete"
            Case Keys.Help
                Return "Help"

            ' Top-row digits return just the digit, while keypad digits further down get a
            ' "NumLock" prefix, so the two rows stay distinguishable on screen.
            Case Keys.D0
                Return "0"
            Case Keys.D1
                Return "1"
            Case Keys.D2
                Return "2"
            Case Keys.D3
                Return "3"
            Case Keys.D4
                Return "4"
            Case Keys.D5
                Return "5"
            Case Keys.D6
                Return "6"
            Case Keys.D7
                Return "7"
            Case Keys.D8
                Return "8"
            Case Keys.D9
                Return "9"

            Case Keys.A
                Return "A"
            Case Keys.B
                Return "B"
            Case Keys.C
                Return "C"
            Case Keys.D
                Return "D"
            Case Keys.E
                Return "E"
            Case Keys.F
                Return "F"
            Case Keys.G
                Return "G"
            Case Keys.H
                Return "H"
            Case Keys.I
                Return "I"
            Case Keys.J
                Return "J"
            Case Keys.K
                Return "K"
            Case Keys.L
                Return "L"
            Case Keys.M
                Return "M"
            Case Keys.N
                Return "N"
            Case Keys.O
                Return "O"
            Case Keys.P
                Return "P"
            Case Keys.Q
                Return "Q"
            Case Keys.R
                Return "R"
            Case Keys.S
                Return "S"
            Case Keys.T
                Return "T"
            Case Keys.U
                Return "U"
            Case Keys.V
                Return "V"
            Case Keys.W
                Return "W"
            Case Keys.X
                Return "X"
            Case Keys.Y
                Return "Y"
            Case Keys.Z
                Return "Z"

            Case Keys.NumPad0
                Return "NumLock 0"
            Case Keys.NumPad1
                Return "NumLock 1"
            Case Keys.NumPad2
                Return "NumLock 2"
            Case Keys.NumPad3
                Return "NumLock 3"
            Case Keys.NumPad4
                Return "NumLock 4"
            Case Keys.NumPad5
                Return "NumLock 5"
            Case Keys.NumPad6
                Return "NumLock 6"
            Case Keys.NumPad7
                Return "NumLock 7"
            Case Keys.NumPad8
                Return "NumLock 8"
            Case Keys.NumPad9
                Return "NumLock 9"
            Case Keys.Multiply
                Return "NumLock *"
            Case Keys.Add
                Return "NumLock +"
            Case Keys.Separator
                Return "Scheidingsteken"
            Case Keys.Subtract
                Return "NumLock -"
            Case Keys.Decimal
                Return "NumLock ."
            Case Keys.Divide
                Return "NumLock /"

            Case Keys.F1
                Return "F1"
            Case Keys.F2
                Return "F2"
            Case Keys.F3
                Return "F3"
            Case Keys.F4
                Return "F4"
            Case Keys.F5
                Return "F5"
            Case Keys.F6
                Return "F6"
            Case Keys.F7
                Return "F7"
            Case Keys.F8
                Return "F8"
            Case Keys.F9
                Return "F9"
            Case Keys.F10
                Return "F10"
            Case Keys.F11
                Return "F11"
            Case Keys.F12
                Return "F12"
            Case Keys.F13
                Return "F13"
            Case Keys.F14
                Return "F14"
            Case Keys.F15
                Return "F15"
            Case Keys.F16
                Return "F16"
            Case Keys.F17
                Return "F17"
            Case Keys.F18
                Return "F18"
            Case Keys.F19
                Return "F19"
            Case Keys.F20
                Return "F20"
            Case Keys.F21
                Return "F21"
            Case Keys.F22
                Return "F22"
            Case Keys.F23
                Return "F23"
            Case Keys.F24
                Return "F24"

            Case Keys.NumLock
                Return "Num Lock"
            Case Keys.Scroll
                Return "Scroll Lock"

            Case Keys.BrowserBack
                Return "Terug"
            Case Keys.BrowserForward
                Return "Vorrige"
            Case Keys.BrowserRefresh
                Return "Vernieuw"
            Case Keys.BrowserStop
                Return "Stop"
            Case Keys.BrowserSearch
                Return "Zoeken"
            Case Keys.BrowserFavorites
                Return "Favorite"
            Case Keys.BrowserHome
                Return "Home"
            Case Keys.VolumeMute
                Return "Geluid uit"
            Case Keys.VolumeDown
                Return "Volume neer"
            Case Keys.VolumeUp
                Return "Volume op"
            Case Keys.MediaNextTrack
                Return "Volgende"
            Case Keys.MediaPreviousTrack
                Return "Vorrige"
            Case Keys.MediaStop
                Return "Stop"
            Case Keys.MediaPlayPause
                Return "Speel"
            Case Keys.LaunchMail
                Return "E-Mail"
            Case Keys.SelectMedia
                Return "Media"
            Case Keys.LaunchApplication1
                Return "Start"
            Case Keys.LaunchApplication2
                Return "Start"

            ' These symbols are fixed strings and do not follow the active keyboard layout.
            Case Keys.OemSemicolon
                Return ";"
            Case Keys.Oemplus
                Return "="
            Case Keys.Oemcomma
                Return ","
            Case Keys.OemMinus
                Return "-"
            Case Keys.OemPeriod
                Return "."
            Case Keys.OemQuestion
                Return "/"
            Case Keys.Oemtilde
                Return "`"
            Case Keys.OemOpenBrackets
                Return "["
            Case Keys.OemPipe
                Return "\"
            Case Keys.OemCloseBrackets
                Return "]"
            Case Keys.OemQuotes
                Return "'"
            ' Any code not listed above, including 0 or a combination with modifiers, falls
            ' through to the generic "unknown" label.
            Case Else
                Return "Onbekend"
        End Select
    End Function
    ''' <summary>
    ''' Sets up the whole console before it is shown: fills the lookup lists, restores saved choices
    ''' and hotkeys, preselects defaults, starts the timers and, if a file path was passed on the
    ''' command line, loads a route from it. The Gegevens calls run first because every loop below
    ''' reads omroepberichten, stations, maanden or treinsoorten.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts in the narrow layout; uitbreiden_Click toggles between 400 and 683 pixels and
        ' decides the current mode by comparing against 400.
        Width = 400
        PictureBox1.Width = 400
        Dim i As Integer
        Dim r As New Random
        Gegevens.treinseries()
        Gegevens.stations()
        Gegevens.omroepberichten()
        Gegevens.maanden()
        Gegevens.treinsoorten()
        ComboBox2.Items.Clear()
        ComboBox2.Items.Add("Goedemorgen")
        ComboBox2.Items.Add("Goedemiddag")
        ComboBox2.Items.Add("Goedeavond")
        ' Index 0 makes "Goedemorgen" the default greeting; ComboBox2 itself is switched on and
        ' off by CheckBox1 through Timer1_Tick.
        ComboBox2.SelectedIndex = 0 'De standaardwaarde van Begroeting
        'Alle omroepberichten invoegen in de combobox
        For i = 0 To omroepberichten.GetUpperBound(0)
            ' Nothing entries are skipped, so a position in the six announcement boxes counts only
            ' the filled entries; Timer1_Tick relies on positions 12, 17 and 18 of this list.
            If Not omroepberichten(i) Is Nothing Then
                ComboBox3.Items.Add(omroepberichten(i))
                ComboBox4.Items.Add(omroepberichten(i))
                ComboBox5.Items.Add(omroepberichten(i))
                ComboBox6.Items.Add(omroepberichten(i))
                ComboBox7.Items.Add(omroepberichten(i))
                ComboBox8.Items.Add(omroepberichten(i))
            End If
        Next
        'Alle stations invoegen in de combobox
        For i = 0 To stations.GetUpperBound(0)
            ' A station is listed only when column 2 is non-empty, and column 1 is the text shown;
            ' all five station boxes receive the same list in the same order.
            If Not stations(i, 2) = "" Then 'als de statuscode geen lege string is
                ComboBox10.Items.Add(stations(i, 1))
                ComboBox12.Items.Add(stations(i, 1))
                ComboBox13.Items.Add(stations(i, 1))
                ComboBox14.Items.Add(stations(i, 1))
                ComboBox15.Items.Add(stations(i, 1))
            End If
        Next
        'Alle maanden invoegen in combobox9
        For i = 0 To maanden.GetUpperBound(0)
            If Not maanden(i) Is Nothing Then
                ComboBox9.Items.Add(maanden(i))
            End If
        Next
        'Kijken wat de waardes zijn van de verschillende combobox. Hiervoor worden de entries in de settings ingelezen
        ComboBox5.SelectedIndex = My.Settings.num4
        ComboBox4.SelectedIndex = My.Settings.num5
        ComboBox3.SelectedIndex = My.Settings.num6
        ComboBox8.SelectedIndex = My.Settings.num7
        ComboBox7.SelectedIndex = My.Settings.num8
        ComboBox6.SelectedIndex = My.Settings.num9
        ' These three labels show the raw numeric key codes kept in settings; the labels set just
        ' after show the same codes as readable names through WriteCharFromKeyCode.
        Label31.Text = My.Settings.omr
        Label30.Text = My.Settings.her
        Label28.Text = My.Settings.aan
        Label34.Text = WriteCharFromKeyCode(My.Settings.omr)
        Label33.Text = WriteCharFromKeyCode(My.Settings.her)
        Label32.Text = WriteCharFromKeyCode(My.Settings.aan)
        Label11.Text = WriteCharFromKeyCode(My.Settings.omr)
        Label43.Text = WriteCharFromKeyCode(My.Settings.her)
        Label44.Text = WriteCharFromKeyCode(My.Settings.aan)


        ComboBox9.SelectedIndex = 0 'Januari wordt geselecteerd
        ' Each of the four extra station boxes starts on a random station from the list filled
        ' above.
        ComboBox12.SelectedIndex = r.Next(0, ComboBox12.Items.Count)
        ComboBox13.SelectedIndex = r.Next(0, ComboBox13.Items.Count)
        ComboBox14.SelectedIndex = r.Next(0, ComboBox14.Items.Count)
        ComboBox15.SelectedIndex = r.Next(0, ComboBox15.Items.Count)
        ' Timer1_Tick keeps recomputing which controls are enabled, so most buttons enable and
        ' disable without their own event handlers.
        Timer1.Start()
        Timer2.Start()
        ' Only entries 0 to 6 of treinsoorten are offered; the first line of a route file selects
        ' its position in this list.
        For i = 0 To 6
            ComboBox11.Items.Add(treinsoorten(i))
        Next
        Label10.Text = "Voer treinnummer in"

        ' Element 0 of GetCommandLineArgs is the program path, so a route file is present only
        ' when there is a second element.
        Dim args As String() = Environment.GetCommandLineArgs()
        If (args.Length > 1) Then
            RichTextBox1.LoadFile(args(1), RichTextBoxStreamType.PlainText)
            Dim counter As Integer = 0
            Dim foutief As Integer = 0
            If RichTextBox1.Lines.Length = 0 Then foutief = 1
            For i = 0 To RichTextBox1.Lines.Length - 1
                If counter = 0 Then
                    If IsNumeric(RichTextBox1.Lines(i)) Then
                        If Not RichTextBox1.Lines(i) < 7 Then
                            foutief = 1
                        End If
                    Else
                        foutief = 1
                    End If
                Else
                    If IsNumeric(RichTextBox1.Lines(i)) Then
                        If Not RichTextBox1.Lines(i) < 999 Then
                            foutief = 1
                        End If
                    Else
                        foutief = 1
                    End If
                End If
                counter = counter + 1
            Next

            If foutief = 1 Then
                MessageBox.Show("Gekozen bestand is geen geldig Reizigers Informatie Systeem bestand!", "Fout!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' The first line, already checked as numeric, is used directly as the train type
                ' index.
                ComboBox11.SelectedIndex = RichTextBox1.Lines(0)
                CheckedListBox1.Items.Clear()
                For i = 1 To RichTextBox1.Lines.Length - 1
                    ' Each later line is looked up through waveinv; lines that give Nothing are
                    ' dropped, so the route can hold fewer stops than the file has lines. Every
                    ' stop that is loaded starts checked.
                    If Not waveinv(RichTextBox1.Lines(i)) = Nothing Then
                        CheckedListBox1.Items.Add(waveinv(RichTextBox1.Lines(i)), True)
                    End If
                Next
                ' ComboBox1 always holds the checked stops of CheckedListBox1 in list order; it is
                ' the sequence the announcement buttons step through. Every handler that changes
                ' check marks rebuilds it the same way.
                ComboBox1.Items.Clear()
                For i = 0 To CheckedListBox1.Items.Count - 1
                    If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                        ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
                    End If
                Next
                ' Setting index 0 on an empty ComboBox1 throws, so the exception is swallowed and
                ' the box is left with no selection; Timer1_Tick then disables the stepping
                ' buttons.
                Try
                    ComboBox1.SelectedIndex = 0
                Catch ex As Exception
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks every stop, then rebuilds ComboBox1 and starts again at the first stop.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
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
    End Sub

    ''' <summary>
    ''' Unchecks every stop; the rebuild leaves ComboBox1 empty, so no index is set here.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
        ComboBox1.Items.Clear()
        For i = 0 To CheckedListBox1.Items.Count - 1
            If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs after a mouse click has changed a check mark, rebuilding ComboBox1 and moving the
    ''' selection back to the first checked stop.
    ''' </summary>
    Private Sub CheckedListBox1_MouseUp(sender As Object, e As MouseEventArgs) Handles CheckedListBox1.MouseUp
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

    ''' <summary>
    ''' Moves to the next checked stop and announces it. The guard requires a selected stop that is
    ''' not the last. When the train will continue under a valid new number (RadioButton4 with
    ''' CheckBox2 and isgeldig on TextBox2), omroep(1) is used and the stop's name is kept in
    ''' huidigehalte; otherwise omroep(0) is used.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If ComboBox1.SelectedIndex >= 0 And Not ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 Then
            ComboBox1.SelectedIndex = ComboBox1.SelectedIndex + 1
            Dim huidigehalte As String
            Dim i As Integer
            If RadioButton4.Checked And CheckBox2.Checked And isgeldig(TextBox2.Text) = True Then
                omroep(1)
                huidigehalte = ComboBox1.SelectedItem
            Else
                omroep(0)
            End If
            ' Reached the last stop in return-trip mode (RadioButton3): the stop pattern is saved
            ' in geselect, the train number is advanced and the list is rebuilt for the way back.
            If (RadioButton3.Checked) And (ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1) Then
                ' With CheckBox4 the current check marks are copied into geselect; without it
                ' every stop counts as selected for the return trip.
                If CheckBox4.Checked Then
                    ComboBox1.Items.Clear()
                    For i = 0 To CheckedListBox1.Items.Count - 1
                        If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                            geselect(i) = "1"
                        Else
                            geselect(i) = "0"
                        End If
                    Next
                Else 'als de bestemming alleen in het eerste rijtje staat hoeven we de rest niet te updaten
                    For i = 0 To CheckedListBox1.Items.Count - 1
                        geselect(i) = "1"
                    Next
                End If
                Dim treinnr As String
                treinnr = TextBox1.Text
                ' Only the last two digits are advanced, wrapping within the hundred while the
                ' leading digits stay. TextBox1 must hold at least two characters with numeric
                ' last two, or Substring or CDbl throws. Example: "3598" with step 3 gives 98 + 3
                ' = 101, then 101 - 100 = 1, which is below 10, so a zero is padded and the result
                ' is "3501".
                If (CDbl(treinnr.Substring(treinnr.Length - 2)) + NumericUpDown2.Value > 99) Then
                    If (CDbl(treinnr.Substring(treinnr.Length - 2)) + NumericUpDown2.Value - 100 < 10) Then
                        TextBox1.Text = treinnr.Substring(0, treinnr.Length - 2) + "0" + CStr(CDbl(treinnr.Substring(treinnr.Length - 2)) + NumericUpDown2.Value - 100)
                    Else
                        ' Example: "3595" with step 20 gives 115 - 100 = 15, so the result is
                        ' "3515" with no padding.
                        TextBox1.Text = treinnr.Substring(0, treinnr.Length - 2) + CStr(CDbl(treinnr.Substring(treinnr.Length - 2)) + NumericUpDown2.Value - 100)
                    End If

                Else
                    ' No wrap is needed, so the whole number is added to. Example: "3548" with
                    ' step 1 becomes "3549".
                    TextBox1.Text = CStr(CDbl(TextBox1.Text) + NumericUpDown2.Value)
                End If

                ComboBox1.Items.Clear()
                For i = 0 To CheckedListBox1.Items.Count - 1
                    ' An even step keeps the saved pattern on the same stops. An odd step mirrors
                    ' it: stop i takes the mark saved for stop count-1-i. Example: with four stops
                    ' marked 1,0,1,1 and step 1, the marks become 1,1,0,1. Only the marks move;
                    ' the order of the stops in CheckedListBox1 stays the same.
                    If (NumericUpDown2.Value Mod 2 = 0) Then
                        If (geselect(i) = "1") Then
                            CheckedListBox1.SetItemChecked(i, True)
                        Else
                            CheckedListBox1.SetItemChecked(i, False)
                        End If
                        If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                            ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
                        End If
                    Else
                        If (geselect(CheckedListBox1.Items.Count - 1 - i) = "1") Then
                            CheckedListBox1.SetItemChecked(i, True)
                        Else
                            CheckedListBox1.SetItemChecked(i, False)
                        End If
                        If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                            ComboBox1.Items.Add(CheckedListBox1.Items(i).ToString)
                        End If
                    End If

                Next
                Try
                    ComboBox1.SelectedIndex = 0
                Catch ex As Exception
                End Try
                ' With CheckBox5 the console leaves return-trip mode after one turnaround by
                ' selecting RadioButton5.
                If CheckBox5.Checked Then
                    RadioButton5.Checked = True
                End If
            End If
            ' Reached the last stop while a continuation number in TextBox2 is valid: the train
            ' takes over that number, and the mode becomes RadioButton3 or RadioButton5 depending
            ' on CheckBox3.
            If RadioButton4.Checked And ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 And isgeldig(TextBox2.Text) = True Then
                TextBox1.Text = TextBox2.Text
                If CheckBox3.Checked Then
                    RadioButton3.Checked = True
                Else
                    RadioButton5.Checked = True
                End If
                ' The check marks for the continuing train come from CheckedListBox2 by position,
                ' so it must hold at least as many items as CheckedListBox1 or GetItemCheckState
                ' throws.
                For i = 0 To CheckedListBox1.Items.Count - 1
                    If CheckedListBox2.GetItemCheckState(i) = CheckState.Checked Then
                        CheckedListBox1.SetItemChecked(i, True)
                    Else
                        CheckedListBox1.SetItemChecked(i, False)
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
                ' The continuation is used only once: TextBox2 and CheckedListBox2 are emptied, so
                ' the next arrival at a last stop does not trigger this block again.
                TextBox2.Text = Nothing
                CheckedListBox2.Items.Clear()
                ' Reselects the stop whose name was kept in huidigehalte if it is still in the new
                ' list; otherwise the selection stays on the first stop.
                For i = 0 To ComboBox1.Items.Count - 1
                    If huidigehalte = ComboBox1.Items(i) Then
                        ComboBox1.SelectedIndex = i
                        Exit For
                    End If
                Next
                If CheckBox2.Checked Then
                    rijdverderals()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Polls the form state on every tick and enables or disables controls from it, so the enabled
    ''' state can trail a change by up to one tick interval.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Not CheckBox1.Checked Then
            ComboBox2.Enabled = False
            Label36.Enabled = False
            Label37.Enabled = False
            Label38.Enabled = False
            NumericUpDown3.Enabled = False
            NumericUpDown4.Enabled = False
            NumericUpDown5.Enabled = False
            Button21.Enabled = False
            Button22.Enabled = False
        Else
            ComboBox2.Enabled = True
            Label36.Enabled = True
            Label37.Enabled = True
            Label38.Enabled = True
            NumericUpDown3.Enabled = True
            NumericUpDown4.Enabled = True
            NumericUpDown5.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
        End If
        If RadioButton2.Checked Then
            GroupBox10.Enabled = True
            GroupBox11.Enabled = False
        Else
            GroupBox10.Enabled = False
            GroupBox11.Enabled = True
        End If
        ' Button5 replays the current stop and needs only a selection. Button4 and Button6 also
        ' need a next stop, so they are off on the last stop.
        If ComboBox1.SelectedIndex < 0 Then
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
        Else
            Button5.Enabled = True
            If ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 Then
                Button4.Enabled = False
                Button6.Enabled = False
            Else
                Button4.Enabled = True
                Button6.Enabled = True
            End If
        End If
        If RadioButton4.Checked Then
            CheckBox2.Enabled = True
            CheckBox3.Enabled = True
        Else
            CheckBox2.Enabled = False
            CheckBox3.Enabled = False
        End If
        If RadioButton3.Checked Or (RadioButton4.Checked And CheckBox3.Checked) Then
            CheckBox4.Enabled = True
            CheckBox5.Enabled = True
            Label18.Enabled = True
            Label19.Enabled = True
            NumericUpDown2.Enabled = True
        Else
            CheckBox4.Enabled = False
            CheckBox5.Enabled = False
            Label18.Enabled = False
            Label19.Enabled = False
            NumericUpDown2.Enabled = False
        End If
        If CheckedListBox1.Items.Count > 0 Then
            Button11.Enabled = True
        Else
            Button11.Enabled = False
        End If
        ' Button8 needs an item above the selected one, and Button9 needs an item below it.
        If CheckedListBox1.SelectedIndex < 0 Then
            Button7.Enabled = False
        Else
            Button7.Enabled = True
        End If
        If CheckedListBox1.SelectedIndex > 0 Then
            Button8.Enabled = True
        Else
            Button8.Enabled = False
        End If
        If CheckedListBox1.SelectedIndex >= 0 And CheckedListBox1.SelectedIndex < CheckedListBox1.Items.Count - 1 Then
            Button9.Enabled = True
        Else
            Button9.Enabled = False
        End If
        If ComboBox10.SelectedIndex > -1 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
        ' Each group box is enabled only while at least one of the six announcement boxes is on
        ' its matching position in the announcement list: 12, 17 or 18.
        If ComboBox5.SelectedIndex = 12 Or ComboBox4.SelectedIndex = 12 Or ComboBox3.SelectedIndex = 12 Or ComboBox8.SelectedIndex = 12 Or ComboBox7.SelectedIndex = 12 Or ComboBox6.SelectedIndex = 12 Then
            GroupBox3.Enabled = True
        Else
            GroupBox3.Enabled = False
        End If
        If ComboBox5.SelectedIndex = 17 Or ComboBox4.SelectedIndex = 17 Or ComboBox3.SelectedIndex = 17 Or ComboBox8.SelectedIndex = 17 Or ComboBox7.SelectedIndex = 17 Or ComboBox6.SelectedIndex = 17 Then
            GroupBox7.Enabled = True
        Else
            GroupBox7.Enabled = False
        End If
        If ComboBox5.SelectedIndex = 18 Or ComboBox4.SelectedIndex = 18 Or ComboBox3.SelectedIndex = 18 Or ComboBox8.SelectedIndex = 18 Or ComboBox7.SelectedIndex = 18 Or ComboBox6.SelectedIndex = 18 Then
            GroupBox1.Enabled = True
        Else
            GroupBox1.Enabled = False
        End If
        ' GroupBox9 depends on the geldig field as well as RadioButton4, so it stays off until
        ' geldig has been set elsewhere.
        If RadioButton4.Checked And geldig Then
            GroupBox9.Enabled = True
        Else
            GroupBox9.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Repeats the announcement for the current stop without moving to the next one.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Not ComboBox1.SelectedIndex < 0 Then
            omroep(0)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same guard as Button4, but calls aankondiging and leaves the selected stop
    ''' unchanged.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If ComboBox1.SelectedIndex >= 0 And Not ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 Then
            aankondiging()
        End If
    End Sub

    ''' <summary>
    ''' Any width other than exactly 400, including a size set by the user, is treated as expanded
    ''' and switches back to the narrow layout.
    ''' </summary>
    Private Sub uitbreiden_Click(sender As Object, e As EventArgs) Handles uitbreiden.Click
        If Me.Width = 400 Then
            Width = 683
            PictureBox1.Width = 683
            uitbreiden.Text = "Minder opties"
        Else
            Width = 400
            PictureBox1.Width = 400
            uitbreiden.Text = "Meer opties"
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
    End Sub

End Class
