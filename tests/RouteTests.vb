''' <summary>
''' Checks how Form1 builds, edits, saves and loads a route from a train number, starting from the
''' train 512 setup in Hulp. The tests set controls directly and call handlers by name through Roep
''' and Klik, then compare list contents with Route512. Handlers that open a modal dialog are
''' answered by Beantwoord. That helper must be armed before the click, because the click does not
''' return until its timer has closed the dialog. Each file test uses a fresh temp path.
''' </summary>
<TestFixture>
Public Class RouteTests
    Inherits Hulp

    ''' <summary>
    ''' The stop order for train 512; train 513 is expected to list the same stops reversed.
    ''' </summary>
    Private Shared ReadOnly Route512 As String() = {"Groningen", "Assen", "Zwolle", "Amersfoort", "Utrecht Centraal", "Gouda", "Den Haag Centraal"}

    <Test>
    Public Sub StartVultLijstenEnInstellingen()
        Assert.That(F.Width, [Is].EqualTo(400))
        ' Only a lower bound, because the exact size of the station list is not fixed here.
        Assert.That(F.ComboBox10.Items.Count, [Is].GreaterThan(300))
        Assert.That(F.ComboBox9.Items(0), [Is].EqualTo("Januari"))
        Assert.That(F.ComboBox5.Items.Count, [Is].EqualTo(22))
        Assert.That(F.ComboBox5.SelectedIndex, [Is].EqualTo(Global.RIS.My.Settings.num4))
        Assert.That(F.Label31.Text, [Is].EqualTo(CStr(Global.RIS.My.Settings.omr)))
        Assert.That(F.Timer2.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub TreinnummerGeeftRoute()
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512))
        Assert.That(Items(F.CheckedListBox1), [Is].EqualTo(Route512))
        Assert.That(F.Label10.Text, [Is].EqualTo("Intercity"))
        Assert.That(F.Label4.Text, [Is].EqualTo("Groningen - Den Haag Centraal"))
        Assert.That(F.ComboBox1.SelectedIndex, [Is].EqualTo(0))
        F.TextBox1.Text = "14700"
        Assert.That(F.Label4.Text, [Is].EqualTo("Uitgeest - Amsterdam Centraal"))
        Assert.That(F.ComboBox1.Items.Count, [Is].EqualTo(7))
        F.TextBox1.Text = "14600"
        Assert.That(F.Label4.Text, [Is].EqualTo("Amsterdam Centraal - Uitgeest"))
        F.TextBox1.Text = "10700"
        Assert.That(F.ComboBox1.Items(3), [Is].EqualTo("Heerenveen"))
    End Sub

    <Test>
    Public Sub OnevenNummerRijdtTerugOnbekendNummerVraagtOpnieuw()
        F.TextBox1.Text = "513"
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512.Reverse().ToArray()))
        Assert.That(F.Label4.Text, [Is].EqualTo("Den Haag Centraal - Groningen"))
        ' A number without a route empties the list and puts the prompt back in Label4. A number
        ' that is too short, such as "51", leaves Label10 at the prompt.
        F.TextBox1.Text = "99912"
        Assert.That(F.ComboBox1.Items.Count, [Is].EqualTo(0))
        Assert.That(F.Label4.Text, [Is].EqualTo("Voer treinnummer in"))
        F.TextBox1.Text = "51"
        Assert.That(F.Label10.Text, [Is].EqualTo("Voer treinnummer in"))
        ' A letter is not a valid train-number character, so the handler is expected to mark the
        ' key as handled.
        Dim letter As New KeyPressEventArgs("a"c)
        Roep("TextBox1_KeyPress", F.TextBox1, letter)
        Assert.That(letter.Handled, [Is].True)
    End Sub

    <Test>
    Public Sub RouteBewerken()
        F.CheckedListBox1.SelectedIndex = 0
        F.ComboBox10.SelectedItem = "Appingedam"
        ' With stop 0 selected, the station chosen in ComboBox10 is expected to appear right after
        ' it, at index 1.
        Klik("Button1_Click")
        Assert.That(F.ComboBox1.Items(1), [Is].EqualTo("Appingedam"))
        Klik("Button9_Click")
        Assert.That(F.CheckedListBox1.Items(2), [Is].EqualTo("Appingedam"))
        Assert.That(F.CheckedListBox1.GetItemChecked(2), [Is].True)
        Klik("Button8_Click")
        Klik("Button7_Click")
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512))
        ' Unchecking Assen is only applied on MouseUp. It then disappears from ComboBox1 while
        ' CheckedListBox1 keeps listing it.
        F.CheckedListBox1.SetItemChecked(1, False)
        Roep("CheckedListBox1_MouseUp", Nothing, Nothing)
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512.Where(Function(s) s <> "Assen").ToArray()))
        Klik("Button3_Click")
        Assert.That(F.ComboBox1.Items.Count, [Is].EqualTo(0))
        ' After Button3 empties the stop list, Button2 is expected to rebuild the full route from
        ' the train number.
        Klik("Button2_Click")
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512))
    End Sub

    ''' <summary>Drukt op de standaardknop van de eerstvolgende dialoogvensters die Form1 opent, en onthoudt ze.</summary>
    Private Function Beantwoord(Optional aantal As Integer = 1) As List(Of Form)
        Dim gezien As New List(Of Form)
        ' A WinForms timer ticks on the UI thread and only while a message loop runs, such as the
        ' one of the modal dialog opened by the click.
        Dim klok As New Timer With {.Interval = 500}
        AddHandler klok.Tick, Sub()
                                  For Each venster As Form In Application.OpenForms
                                      ' The main form and windows already handled are skipped, and
                                      ' Exit For limits each tick to at most one new window.
                                      If venster IsNot F AndAlso venster.Visible AndAlso Not gezien.Contains(venster) Then
                                          gezien.Add(venster)
                                          If venster.AcceptButton IsNot Nothing Then venster.AcceptButton.PerformClick() Else venster.Close()
                                          ' If fewer than aantal windows ever appear, the timer
                                          ' keeps ticking.
                                          If gezien.Count = aantal Then klok.Stop()
                                          Exit For
                                      End If
                                  Next
                              End Sub
        klok.Start()
        ' Returned at once and filled later by the ticks, so callers read it only after the click.
        Return gezien
    End Function

    <Test>
    Public Sub RouteOpslaanEnOpenen()
        ' The "N" format gives 32 hex digits without hyphens, so every run writes its own file.
        Dim bestand = IO.Path.Combine(IO.Path.GetTempPath(), "ris-" & Guid.NewGuid().ToString("N") & ".ris")
        F.SaveFileDialog1.FileName = bestand
        Beantwoord()
        Klik("Button11_Click")
        ' One line before seven three-character lines, one for each of the seven stops of
        ' Route512.
        Assert.That(IO.File.ReadAllLines(bestand), [Is].EqualTo({"3", "263", "073", "747", "055", "621", "258", "282"}))
        ' Emptying the train number means the route asserted afterwards has to come from the
        ' loaded file.
        F.TextBox1.Text = ""
        F.OpenFileDialog1.FileName = bestand
        Beantwoord()
        Klik("Button10_Click")
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512))
        Assert.That(F.ComboBox11.SelectedItem, [Is].EqualTo("Intercity"))
    End Sub

    <Test>
    Public Sub GeenRoutebestandWordtGeweigerd()
        Dim bestand = IO.Path.Combine(IO.Path.GetTempPath(), "ris-" & Guid.NewGuid().ToString("N") & ".ris")
        ' The third line is a station name instead of a code. Two windows are expected: the open
        ' dialog and an error box titled "Fout!".
        IO.File.WriteAllLines(bestand, {"3", "263", "Assen"})
        F.OpenFileDialog1.FileName = bestand
        Dim vensters = Beantwoord(2)
        Klik("Button10_Click")
        ' Lets pending timer ticks run so the error box is answered and recorded before the
        ' assertions.
        Application.DoEvents()
        Assert.That(vensters.Select(Function(v) v.Text), Has.Member("Fout!"))
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512))
    End Sub

    <Test>
    Public Sub MeerEnMinderOpties()
        Klik("uitbreiden_Click")
        ' Each click toggles the width between 683 and 400.
        Assert.That(F.Width, [Is].EqualTo(683))
        Klik("uitbreiden_Click")
        Assert.That(F.Width, [Is].EqualTo(400))
    End Sub
End Class
