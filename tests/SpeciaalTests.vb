''' <summary>
''' Checks that each of six buttons plays the message chosen in its own combo box. Month and station
''' pickers are fixed first, and every button's recorded resource names are compared with its
''' expected list. The chosen indexes are then expected in the settings num4 to num9, in button
''' order. Opname is cleared before each click so lists do not mix.
''' </summary>
<TestFixture>
Public Class SpeciaalTests
    Inherits Hulp

    <Test>
    Public Sub KnoppenSpelenGekozenBericht()
        Dim keuzes = {F.ComboBox5, F.ComboBox4, F.ComboBox3, F.ComboBox8, F.ComboBox7, F.ComboBox6}
        Dim knoppen = {"Button12_Click", "Button13_Click", "Button14_Click", "Button15_Click", "Button16_Click", "Button17_Click"}
        Dim berichten = {12, 17, 18, 20, 0, 21}
        F.ComboBox9.SelectedIndex = 2 'Maart
        F.ComboBox13.SelectedItem = "Assen"
        F.ComboBox14.SelectedItem = "Zwolle"
        F.ComboBox12.SelectedItem = "Gouda"
        F.ComboBox15.SelectedItem = "Amersfoort"
        ' Message index 0 for Button16 is expected to play nothing.
        Dim verwacht As String()() = {({"1000075", "1000103"}), ({"2000002", "8410073", "2000003", "8420747"}), ({"2000004", "8420258"}),
                                      ({"2000006", "8420055"}), New String() {}, ({"2000013"})}
        For k = 0 To 5
            keuzes(k).SelectedIndex = berichten(k)
            Opname.Clear()
            Klik(knoppen(k))
            Assert.That(Opname, [Is].EqualTo(verwacht(k)), knoppen(k))
        Next
        With Global.RIS.My.Settings
            Assert.That({ .num4, .num5, .num6, .num7, .num8, .num9}, [Is].EqualTo(berichten))
        End With
    End Sub
End Class
