Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Simulates an announcement for one train at one station. Typing a train number in TextBox1
    ''' finds its series in treinseries and fills ComboBox1 and CheckedListBox1 with the route.
    ''' omroep then walks the selected station through a fixed sequence of fragment codes passed to
    ''' afspelen. The lookup functions all scan the stations table, and the route lists hold column
    ''' 1 values, so wave, overst and speciaal can be fed list items directly. omroep needs the
    ''' lists filled and a station selected. Form1_KeyDown reassigns three shortcut keys while
    ''' instellen is nonzero.
    ''' </summary>
    Public treinseries As String(,)
    ''' <summary>
    ''' Scanned as rows 0 to 377 by the lookup functions. Column 0 is the form found in treinseries
    ''' and column 1 the form shown in the route lists. Columns 2, 3 and 4 hold the code joined into
    ''' afspelen arguments, the "overstap" marker and the operator code.
    ''' </summary>
    Public stations As String(,)
    ''' <summary>
    ''' Zero when no shortcut is being captured. The values 1, 2 and 3 make Form1_KeyDown store the
    ''' next key as the omr, her or aan shortcut.
    ''' </summary>
    Dim instellen As Integer

    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Route stations in travel order. The selected item is the station being announced, and the
    ''' last item counts as the end of the route everywhere in omroep.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds the same stations as ComboBox1 at the same indices. Unchecked items between the
    ''' selected station and the last checked one are what omroep's second list names.
    ''' </summary>
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds column 1 of the matched treinseries row. treinsoort picks the type fragment by
    ''' comparing this text, so a type missing from its Case labels plays no type fragment.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

    ''' <summary>
    ''' Plays the announcement for the station selected in ComboBox1 as a sequence of afspelen
    ''' calls. Passing geen = 1 leaves out the fragment for a train ending at the last station; any
    ''' other value keeps it.
    ''' </summary>
    Private Sub omroep(ByVal geen As Integer)
        ' Counts entries written into the current st list and is reset before each list is built.
        Dim maxwijzigingen As Integer = 0
        Dim geenstop As Boolean

        ' Any exception, including a lookup past the end of a list, ends the whole sequence here
        ' with nothing after it played and no message.
        Try

            'Voorstellen....
            If RadioButton2.Checked = True Then
                afspelen("1000200") '200=ik denk dat
                If CheckBox1.Checked = True Then
                    'Dit is geen Intercity
                    Select Case ComboBox2.SelectedIndex
                        ' Only the ComboBox2 indices 0 to 2 add a variant fragment; no selection
                        ' or any other index adds nothing.
                        Case 0
                            afspelen("1000082") 'eindigt niet in
                        Case 1
                            afspelen("1000083") 'eindigt hier wel
                        Case 2
                            afspelen("1000084") 'heeft een alternatieve standplaats
                    End Select
                End If
            End If


            'Hier rijdt de trein.......
            afspelen("1000002") 'hier rijdt de trein
            ' wave returns its argument unchanged when no column 1 value matches, so an unknown
            ' station still builds a code. This Try guards only this one fragment.
            Try
                afspelen("8420" & wave(ComboBox1.Text)) '#komt binnen spoor
            Catch ex As Exception

            End Try
            If RadioButton2.Checked = True Then
                'Vertrekt op weg naar
                afspelen("1000024") 'vertrekt op weg naar
                Try
                    afspelen("8420" & wave(ComboBox1.Text)) '@verkrijgbaar bij
                Catch ex As Exception

                End Try
            End If

            If geen <> 1 Then
                ' Selecting the last item of ComboBox1 makes this station the terminus.
                If ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 Then
                    afspelen("1000058") 'eindigt hier 
                End If
            End If


            If RadioButton2.Checked = False Then
                ' Any other column 4 value plays nothing here, as does the station name that
                ' speciaal returns when no row matches.
                Select Case speciaal(ComboBox1.Items.Item(ComboBox1.SelectedIndex))
                    Case "RET"
                        afspelen("1000203") 'dient tevens als RET 
                    Case "GVB"
                        afspelen("1000202") 'dient tevens als GVB 
                    Case "RR"
                        afspelen("1000204") 'dient tevens als RR 
                End Select
            End If
            ' The transfer hint needs column 3 to equal "overstap" and the station not to be the
            ' terminus, because a train ending here has no onward stations to name.
            If overst(ComboBox1.Text) = "overstap" And ComboBox1.SelectedIndex <> ComboBox1.Items.Count - 1 Then
                afspelen("1000008") 'Om hier over te stappen op de
                'Type outputproblemen!....
                treinsoort()

                afspelen("1000013") 'is gereserveerd
                'maxwijzigingen van stations vinden
                Dim st(30) As String
                For x As Integer = 0 To 30
                    st(x) = ""
                Next
                maxwijzigingen = 0
                ' With RadioButton1 the list holds every later transfer station before the
                ' terminus. Otherwise it holds the next three stations. With six stations and
                ' index 3 selected, reading index 6 throws, and st keeps items 4 and 5.
                If RadioButton1.Checked = True Then
                    For x As Integer = ComboBox1.SelectedIndex + 1 To ComboBox1.Items.Count - 2
                        If overst(ComboBox1.Items.Item(x)) = "overstap" Then
                            st(maxwijzigingen) = ComboBox1.Items.Item(x)
                            maxwijzigingen = maxwijzigingen + 1
                        End If
                    Next
                Else
                    Try
                        For x As Integer = ComboBox1.SelectedIndex + 1 To ComboBox1.SelectedIndex + 3
                            st(maxwijzigingen) = ComboBox1.Items.Item(x)
                            maxwijzigingen = maxwijzigingen + 1
                        Next
                    Catch ex As Exception

                    End Try
                End If
                ' Adds the terminus as the final entry unless it is already there. Take route A to
                ' F with B selected and D the only later transfer: st becomes D, F and
                ' maxwijzigingen is 2.
                If maxwijzigingen > 0 Then
                    If Not (st(maxwijzigingen - 1) = ComboBox1.Items.Item(ComboBox1.Items.Count - 1)) Then
                        st(maxwijzigingen) = ComboBox1.Items.Item(ComboBox1.Items.Count - 1)
                        maxwijzigingen = maxwijzigingen + 1
                    End If
                Else
                    st(maxwijzigingen) = ComboBox1.Items.Item(ComboBox1.Items.Count - 1)
                    maxwijzigingen = maxwijzigingen + 1
                End If

                ' Writes the last checked CheckedListBox2 item at index maxwijzigingen without
                ' raising the count. It therefore lands after the terminus and is still spoken,
                ' because the loop below ends at the first empty slot, not at maxwijzigingen.
                If isgeldig(TextBox2.Text) And RadioButton4.Checked = True And CheckBox2.Checked = True Then
                    For y As Integer = CheckedListBox2.Items.Count - 1 To 0 Step -1 'laatste overstapstation zoeken
                        If CheckedListBox2.GetItemCheckState(y) = CheckState.Checked Then
                            st(maxwijzigingen) = CheckedListBox2.Items.Item(y)
                            Exit For
                        End If
                    Next
                End If

                'Uitspraak
                For x As Integer = 0 To 30
                    ' Entries before the last get the 8410 prefix. The last is found because the
                    ' next slot is empty; it gets 8420, preceded by 1000020 if anything came
                    ' before it. For st = D, F the loop plays 8410+wave(D), then 1000020, then
                    ' 8420+wave(F).
                    If st(x + 1) = "" Then
                        If Not (x = 0) Then
                            afspelen("1000020") 'en vandaar verder
                        End If
                        Try
                            afspelen("8420" & wave(st(x))) '@1000014 richting
                        Catch ex As Exception
                        End Try
                        Exit For
                    Else
                        Try
                            afspelen("8410" & wave(st(x))) '@1000014 richting
                        Catch ex As Exception
                        End Try
                    End If
                Next
            End If


            'hier eindigd....


            'hier begind...

            For y As Integer = 0 To CheckedListBox1.Items.Count - 2
                ' The loop stops at Count - 2, so y + 1 is always valid. geenstop becomes True
                ' when the item after the selected station is unchecked. It stays False when the
                ' selected station is last or not found.
                If CheckedListBox1.Items.Item(y).ToString = ComboBox1.SelectedItem Then
                    If CheckedListBox1.GetItemCheckState(y + 1) = CheckState.Unchecked Then
                        geenstop = True
                    Else
                        geenstop = False
                    End If
                End If
            Next

            ' The second list is built at transfer stations, or when the next station is
            ' unchecked.
            If overst(ComboBox1.Items.Item(ComboBox1.SelectedIndex)) = "overstap" Or geenstop = True Then
                'maxwijzigingen van stations vinden
                Dim checkbegin As Integer
                Dim huidig As Integer
                Dim checkeind As Integer
                ' This st is not filled with empty strings. An unset entry is Nothing, which
                ' equals "" in Visual Basic string comparison, so the speaking loop below still
                ' stops at the first unused slot.
                Dim st(30) As String
                maxwijzigingen = 0
                For v As Integer = 0 To CheckedListBox1.Items.Count - 1
                    If CheckedListBox1.GetItemCheckState(v) = CheckState.Checked Then
                        checkbegin = v
                        Exit For
                    End If
                Next
                For v As Integer = 0 To CheckedListBox1.Items.Count - 1
                    If CheckedListBox1.Items.Item(v).ToString = ComboBox1.SelectedItem Then
                        huidig = v
                        Exit For
                    End If
                Next
                ' Scanning starts at the later of the first checked item and the selected station,
                ' so unchecked stations behind the train are not named.
                If checkbegin < huidig Then checkbegin = huidig
                ' The last checked index bounds the scan. Example: A to E with only C unchecked
                ' and B selected gives a start of 1 and an end of 4, so st = C.
                For v As Integer = CheckedListBox1.Items.Count - 1 To 0 Step -1
                    If CheckedListBox1.GetItemCheckState(v) = CheckState.Checked Then
                        checkeind = v
                        Exit For
                    End If
                Next

                For v As Integer = checkbegin To checkeind
                    If CheckedListBox1.GetItemCheckState(v) = CheckState.Unchecked Then
                        st(maxwijzigingen) = CheckedListBox1.Items.Item(v).ToString
                        maxwijzigingen = maxwijzigingen + 1
                    End If
                Next


                ' Nothing is announced when no unchecked station lies in that range.
                If maxwijzigingen > 0 Then
                    afspelen("1000008")
                    treinsoort()
                    afspelen("1000009")

                    For x As Integer = 0 To 30
                        If st(x + 1) = "" Then
                            If Not (x = 0) Then
                                afspelen("1000020") 'en vandaar verder
                            End If
                            Try
                                afspelen("8420" & wave(st(x))) '@1000014 richting
                            Catch ex As Exception

                            End Try
                            Exit For
                        Else
                            Try
                                afspelen("8410" & wave(st(x))) '@1000014 richting
                            Catch ex As Exception

                            End Try
                        End If
                    Next
                End If
            End If

            ' The extra-train fragment needs CheckBox6, the terminus selected, and TextBox2
            ' failing isgeldig.
            If CheckBox6.Checked = True And ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 And Not isgeldig(TextBox2.Text) Then
                afspelen("1000062") 'Deze trein eindigd hier waarschijnlijk als extra trein.
            End If

            Dim waarschuwen As Boolean = False
            ' The warning applies only with RadioButton1: RadioButton10 plays it at every station,
            ' RadioButton9 at transfer stations and the terminus, and RadioButton11 at the
            ' terminus only.
            If RadioButton1.Checked = True Then
                If RadioButton10.Checked = True Then
                    waarschuwen = True
                End If
                If RadioButton9.Checked = True And (overst(ComboBox1.SelectedItem) = "overstap" Or ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1) Then
                    waarschuwen = True
                End If
                If RadioButton11.Checked = True And ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 Then
                    waarschuwen = True
                End If
                If waarschuwen = True Then
                    afspelen("3000001") 'dit is een waarschuwing!
                End If
            End If
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Maps a column 0 value to column 1 by a linear scan in which the first match wins. An unknown
    ''' value comes back unchanged, so the route still lists it.
    ''' </summary>
    Private Function verkorting(ByVal afkorting As String)
        For j As Integer = 0 To 377
            If stations(j, 0) = afkorting Then
                Return stations(j, 1)
            End If
        Next
        Return afkorting
    End Function
    ''' <summary>
    ''' Reverse of verkorting, from column 1 to column 0, returning the input when nothing matches.
    ''' </summary>
    Private Function verkortinginv(ByVal naam As String)
        For j As Integer = 0 To 377
            If stations(j, 1) = naam Then
                Return stations(j, 0)
            End If
        Next
        Return naam
    End Function
    ''' <summary>
    ''' Maps a column 1 value to column 2, the part omroep joins after the 8410 or 8420 prefix.
    ''' </summary>
    Private Function wave(ByVal naam As String)
        For j As Integer = 0 To 377
            If stations(j, 1) = naam Then
                Return stations(j, 2)
            End If
        Next
        Return naam
    End Function
    ''' <summary>
    ''' Unlike the other lookups, this returns Nothing rather than the input when no column 2 value
    ''' matches.
    ''' </summary>
    Private Function waveinv(ByVal code As String)
        For j As Integer = 0 To 377
            If stations(j, 2) = code Then
                Return stations(j, 1)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns column 3, which callers compare with "overstap". When no row matches it returns the
    ''' station name itself.
    ''' </summary>
    Private Function overst(ByVal naam As String)
        For j As Integer = 0 To 377
            If stations(j, 1) = naam Then
                Return stations(j, 3)
            End If
        Next
        Return naam
    End Function
    ''' <summary>
    ''' Returns column 4, which omroep matches against operator codes; when no row matches it
    ''' returns the input.
    ''' </summary>
    Private Function speciaal(ByVal naam As String)
        For j As Integer = 0 To 377
            If stations(j, 1) = naam Then
                Return stations(j, 4)
            End If
        Next
        Return naam
    End Function

    ''' <summary>
    ''' Plays the fragment "_" & code from My.Resources and waits until it has finished, so the
    ''' fragments of one announcement follow one another.
    ''' </summary>
    Private Sub afspelen(ByVal code As String)
        Using speler As New System.Media.SoundPlayer(CType(My.Resources.ResourceManager.GetObject("_" & code, My.Resources.Culture), IO.Stream))
            speler.PlaySync()
        End Using
    End Sub

    ''' <summary>
    ''' Announces the coming stop (the 8400 series) without moving the selection; when that stop is
    ''' the last one, the terminus fragment follows as in omroep.
    ''' </summary>
    Private Sub aankondiging()
        Dim volgende As Integer = ComboBox1.SelectedIndex + 1
        afspelen("8400" & wave(ComboBox1.Items.Item(volgende))) 'volgend station
        If volgende = ComboBox1.Items.Count - 1 Then
            afspelen("1000058") 'eindigt hier
        End If
    End Sub

    ''' <summary>
    ''' The series rule of TextBox1_TextChanged and TextBox2_TextChanged: at least three digits, and
    ''' the key (the digits without the last two) & "00" is found in column 0 of treinseries.
    ''' </summary>
    Private Function isgeldig(ByVal nummer As String) As Boolean
        If nummer Is Nothing OrElse nummer.Length < 3 Then
            Return False
        End If
        Dim sleutel As String = nummer.Substring(0, nummer.Length - 2) & "00"
        For x As Integer = 0 To 98
            If treinseries(x, 0) = sleutel Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Plays the fragment for the train type in Label10, as omroep and rijdverderals announce it.
    ''' </summary>
    Private Sub treinsoort()
        Select Case Label10.Text
            Case "Stoptrein"
                afspelen("1000007") 'Stoptrein
            Case "Sneltrein"
                afspelen("1000027") 'Snel
            Case "Sprinter"
                afspelen("1000025") 'Sneltrein
            Case "Intercity"
                afspelen("1000026") 'intercity
            Case "Fyra"
                afspelen("1000095") 'Fyra high speed
            Case "Thalys"
                afspelen("1000096") 'Thalys international
            Case "ICE"
                afspelen("1000097") 'ICE
        End Select
    End Sub

    ''' <summary>
    ''' After the switch to the new train number: announces that the train continues as the new
    ''' train type (Label10) to the last stop of the new route.
    ''' </summary>
    Private Sub rijdverderals()
        treinsoort()
        afspelen("1000009")
        afspelen("8420" & wave(ComboBox1.Items.Item(ComboBox1.Items.Count - 1)))
    End Sub

    ''' <summary>
    ''' Plays the message with this index in omroepberichten; 0 is "(Geen)" and plays nothing.
    ''' </summary>
    Private Sub speciaalomr(ByVal index As Integer)
        Select Case index
            Case 1
                afspelen("1000006") 'Deze Sprinter rijdt niet verder
            Case 2
                afspelen("1000019") 'Extra controle
            Case 3
                afspelen("1000036") 'Waarschuwing gladde perrons
            Case 4
                afspelen("1000037") 'Aankondiging combineren
            Case 5
                afspelen("1000038") 'Testbericht servicemonteur
            Case 6
                afspelen("1000041") 'Verboden te roken
            Case 7
                afspelen("1000051") 'Uitstappen
            Case 8
                afspelen("1000052") 'Zakkenrollers
            Case 9
                afspelen("1000053") 'Zakkenrollers (Engels)
            Case 10
                afspelen("1000060") 'Welkom Sprinter
            Case 11
                afspelen("1000072") 'Dodenherdenking
            Case 12
                afspelen("1000075") 'Nieuwe dienstregeling
                afspelen("1000" & (101 + ComboBox9.SelectedIndex)) 'maand
            Case 13
                afspelen("1000094") 'Afval
            Case 14
                afspelen("1000211") 'Denk aan uw eigendommen
            Case 15
                afspelen("1000221") 'Vergeet uw eigendommen niet
            Case 16
                afspelen("2000001") 'Harwich London Liverpool Street
            Case 17
                afspelen("2000002") 'Werkzaamheden tussen
                afspelen("8410" & wave(ComboBox13.SelectedItem))
                afspelen("2000003") 'en
                afspelen("8420" & wave(ComboBox14.SelectedItem))
            Case 18
                afspelen("2000004") 'Rijdt niet verder dan
                afspelen("8420" & wave(ComboBox12.SelectedItem))
            Case 19
                afspelen("2000005") 'OV-Chipkaart
            Case 20
                afspelen("2000006") 'Stopt vandaag ook in
                afspelen("8420" & wave(ComboBox15.SelectedItem))
            Case 21
                afspelen("2000013") 'Jingle
        End Select
    End Sub

    Private Function IsProcessRunning(ByVal naam As String) As Boolean
        Return System.Diagnostics.Process.GetProcessesByName(naam).Length > 0
    End Function

    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Every character outside codes 48 to 57, the digits, is refused, and then backspace (8)
        ' is let through again.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then 'Numeric veld
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then 'backspace
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both route lists from scratch on every edit, then fills them from the first
    ''' treinseries row whose series key matches.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        CheckedListBox1.Items.Clear()
        ComboBox1.Items.Clear()
        Dim j As Integer
        If TextBox1.Text.Length > 2 Then
            j = 0
            ' Forms the series key by replacing the last two digits with 00: 3512 becomes 3500,
            ' which is matched against column 0 of rows 0 to 98.
            Dim sleutel As String = TextBox1.Text.Substring(0, TextBox1.Text.Length - 2) & "00"
            Label6.Text = sleutel
            For x As Integer = 0 To 98
                If treinseries(x, 0) = sleutel Then
                    ' Even numbers read stations from column 2 forward and odd numbers from column
                    ' 30 backward, so one row serves both directions: 3512 runs forward and 3513
                    ' in reverse.
                    If TextBox1.Text Mod 2 = 0 Then
                        For w = 2 To 30
                            ' The first empty column ends the route. The labels are set from
                            ' column 1 and the first and last station, the first item is selected,
                            ' and the handler returns.
                            If treinseries(x, w) = Nothing Then
                                Label10.Text = treinseries(x, 1)
                                ComboBox11.SelectedItem = treinseries(x, 1)
                                Label4.Text = (verkorting(treinseries(x, 2))) & " - " & (verkorting(treinseries(x, w - 1)))
                                ComboBox1.SelectedIndex = 0
                                Return
                            Else
                                CheckedListBox1.Items.Add(verkorting(treinseries(x, w)))
                                ComboBox1.Items.Add(verkorting(treinseries(x, w)))

                                'toevoegen toevoeging
                                For h As Integer = 0 To CheckedListBox1.Items.Count - 1
                                    ' Every item is rechecked after each addition, so a new route
                                    ' starts with every station checked.
                                    CheckedListBox1.SetItemChecked(h, True)
                                Next
                                'toevoegen toevoeging
                            End If
                        Next
                    Else
                        For w = 30 To 2 Step -1
                            ' Empty trailing columns are skipped. j makes the labels be set only
                            ' once, from the first filled column, which is the odd train's first
                            ' station.
                            If Not (treinseries(x, w) = Nothing) Then
                                If j = 0 Then
                                    Label10.Text = treinseries(x, 1)
                                    ComboBox11.SelectedItem = treinseries(x, 1)
                                    Label4.Text = (verkorting(treinseries(x, w))) & " - " & (verkorting(treinseries(x, 2)))
                                    j = 1
                                End If

                                CheckedListBox1.Items.Add(verkorting(treinseries(x, w)))
                                ComboBox1.Items.Add(verkorting(treinseries(x, w)))

                                'toevoegen toevoeging
                                For h As Integer = 0 To CheckedListBox1.Items.Count - 1
                                    CheckedListBox1.SetItemChecked(h, True)
                                Next
                                'toevoegen toevoeging
                            End If
                        Next

                        ComboBox1.SelectedIndex = 0
                    End If

                    ' Returning after the first matching row means later rows with the same key
                    ' are never used.
                    Return
                Else
                    ' Each non-matching row rewrites the prompt, so the prompt remains when no row
                    ' matches.
                    Label4.Text = "Voer treinnummer in"
                    Label10.Text = "Voer treinnummer in"
                End If
            Next x
        Else
            Label6.Text = "Voer treinnummer in"
            Label10.Text = "Voer treinnummer in"
            Label4.Text = "Voer treinnummer in"
        End If
    End Sub

    ''' <summary>
    ''' While instellen is nonzero, the next key becomes a shortcut. Key codes are compared as
    ''' decimal text with Label28, Label30 and Label31, which hold the aan, her and omr codes, so
    ''' one key cannot serve two shortcuts.
    ''' </summary>
    Private Sub Form1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If instellen <> 0 Then
            e.Handled = False
            ' Codes of 30 or less, such as Enter (13) and Escape (27), are refused. The message is
            ' put in front of Label29, so repeated refusals stack up.
            If e.KeyValue > 30 Then
                Select Case instellen
                    Case 1
                        If Label28.Text = e.KeyValue.ToString Or Label30.Text = e.KeyValue.ToString Then
                            Label29.Text = "Toets is al in gebruik!" & vbNewLine & Label29.Text
                        Else
                            ' Storing the code and setting instellen back to 0 ends capture, so
                            ' later keys are ignored until capture is started again.
                            Label31.Text = e.KeyValue
                            Label34.Text = WriteCharFromKeyCode(e.KeyValue)
                            Label11.Text = WriteCharFromKeyCode(e.KeyValue)
                            My.Settings.omr = e.KeyValue
                            instellen = 0
                            Label29.Text = Nothing
                        End If
                    Case 2
                        If Label28.Text = e.KeyValue.ToString Or Label31.Text = e.KeyValue.ToString Then
                            Label29.Text = "Toets is al in gebruik!" & vbNewLine & Label29.Text
                        Else
                            ' Same pattern for the her shortcut: the code goes to Label30 and
                            ' My.Settings.her.
                            Label30.Text = e.KeyValue
                            Label33.Text = WriteCharFromKeyCode(e.KeyValue)
                            Label43.Text = WriteCharFromKeyCode(e.KeyValue)
                            My.Settings.her = e.KeyValue
                            instellen = 0
                            Label29.Text = Nothing
                        End If
                    Case 3
                        If Label31.Text = e.KeyValue.ToString Or Label30.Text = e.KeyValue.ToString Then
                            Label29.Text = "Toets is al in gebruik!" & vbNewLine & Label29.Text
                        Else
                            ' Same pattern for the aan shortcut: the code goes to Label28 and
                            ' My.Settings.aan.
                            Label28.Text = e.KeyValue
                            Label32.Text = WriteCharFromKeyCode(e.KeyValue)
                            Label44.Text = WriteCharFromKeyCode(e.KeyValue)
                            My.Settings.aan = e.KeyValue
                            instellen = 0
                            Label29.Text = Nothing
                        End If
                End Select
            Else
                Label29.Text = "Ongeldige toets!" & vbNewLine & Label29.Text
            End If
        End If
    End Sub

End Class
