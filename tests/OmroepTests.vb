<TestFixture>
Public Class OmroepTests
    Inherits Hulp

    'Zwolle is een overstapstation: daarna de overstapstations tot het eindpunt en het eindpunt zelf.
    Private Shared ReadOnly Zwolle As String() = {"1000002", "8420747", "1000008", "1000026", "1000013", "8410055", "8410621", "8410258", "1000020", "8420282"}

    <Test>
    Public Sub OmroepVolgendeHalteEnHerhalen()
        F.ComboBox1.SelectedIndex = 1 'Assen
        Klik("Button4_Click")
        Assert.That(F.ComboBox1.SelectedItem, [Is].EqualTo("Zwolle"))
        Assert.That(Opname, [Is].EqualTo(Zwolle))
        Opname.Clear()
        Klik("Button5_Click")
        Assert.That(F.ComboBox1.SelectedItem, [Is].EqualTo("Zwolle"))
        Assert.That(Opname, [Is].EqualTo(Zwolle))
    End Sub

    <Test>
    Public Sub EindpuntEnWaarschuwing()
        F.ComboBox1.SelectedIndex = 5 'Gouda
        F.RadioButton11.Checked = True 'waarschuwing alleen aan het eindpunt
        Klik("Button4_Click")
        Assert.That(Opname, [Is].EqualTo({"1000002", "8420282", "1000058", "3000001"}))
        Opname.Clear()
        Klik("Button4_Click") 'voorbij het eindpunt gebeurt niets
        Assert.That(Opname, [Is].Empty)
    End Sub

    <Test>
    Public Sub OvergeslagenHaltesWordenGenoemd()
        F.CheckedListBox1.SetItemChecked(3, False) 'Amersfoort
        Roep("CheckedListBox1_MouseUp", Nothing, Nothing)
        F.ComboBox1.SelectedIndex = 1 'Assen
        F.RadioButton2.Checked = True 'ik denk dat; de volgende drie haltes in plaats van de overstapstations
        Klik("Button4_Click")
        Assert.That(F.ComboBox1.SelectedItem, [Is].EqualTo("Zwolle"))
        Assert.That(Opname, [Is].EqualTo({"1000200", "1000002", "8420747", "1000024", "8420747",
                                           "1000008", "1000026", "1000013", "8410621", "8410258", "1000020", "8420282",
                                           "1000008", "1000026", "1000009", "8420055"}))
    End Sub

    <Test>
    Public Sub AankondigingVolgendeHalte()
        Klik("Button6_Click")
        Assert.That(Opname, [Is].EqualTo({"8400073"}))
        Assert.That(F.ComboBox1.SelectedIndex, [Is].EqualTo(0))
        Opname.Clear()
        F.ComboBox1.SelectedIndex = 5 'Gouda, daarna het eindpunt
        Klik("Button6_Click")
        Assert.That(Opname, [Is].EqualTo({"8400282", "1000058"}))
        Assert.That(F.ComboBox1.SelectedIndex, [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub BegroetingVanHetUur()
        F.TextBox2.Text = "513" 'een vervolgnummer laat de begroetingen staan
        F.CheckBox1.Checked = True
        F.RadioButton2.Checked = True
        F.NumericUpDown3.Value = 12
        F.NumericUpDown4.Value = 59
        F.NumericUpDown5.Value = 59
        Roep("Timer4_Tick", Nothing, EventArgs.Empty) 'de klok loopt naar 13:00:00, middag
        Assert.That(F.NumericUpDown3.Value, [Is].EqualTo(13))
        Klik("Button5_Click")
        Assert.That(Opname.Take(2), [Is].EqualTo({"1000200", "1000083"}))
    End Sub
End Class
