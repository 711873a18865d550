''' <summary>
''' Checks what the form does when route 512 reaches its terminus. One case continues as another
''' train number (RadioButton4 with TextBox2), the other runs back as a return train (RadioButton3
''' with NumericUpDown2). Each test selects a stop near the end, clicks Button4 once, and checks the
''' new number and stop lists. After a successful change the selection is expected to reset:
''' RadioButton3 or RadioButton5 checked, and TextBox2 emptied.
''' </summary>
<TestFixture>
Public Class VerderTests
    Inherits Hulp

    Private Shared ReadOnly Route513 As String() = {"Den Haag Centraal", "Gouda", "Utrecht Centraal", "Amersfoort", "Zwolle", "Assen", "Groningen"}

    <Test>
    Public Sub RijdtVerderAlsAnderNummer()
        F.RadioButton4.Checked = True
        F.CheckBox2.Checked = True
        F.CheckBox3.Checked = True
        F.TextBox2.Text = "513"
        ' A stop unchecked here is expected to carry over to the new route. It is left out of
        ' ComboBox1 but still listed in CheckedListBox1.
        F.CheckedListBox2.SetItemChecked(1, False) 'Gouda
        ' Index 5 is Gouda, so the click moves on to the terminus.
        F.ComboBox1.SelectedIndex = 5
        Klik("Button4_Click")
        Assert.That(F.TextBox1.Text, [Is].EqualTo("513"))
        Assert.That(Items(F.CheckedListBox1), [Is].EqualTo(Route513))
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route513.Where(Function(s) s <> "Gouda").ToArray()))
        Assert.That(F.ComboBox1.SelectedItem, [Is].EqualTo("Den Haag Centraal"))
        Assert.That(F.RadioButton3.Checked, [Is].True)
        Assert.That(F.TextBox2.Text, [Is].Empty)
        'omroep(1) zonder "eindigt hier", daarna rijdverderals: de Intercity naar Groningen
        Assert.That(Opname, [Is].EqualTo({"1000002", "8420282", "1000026", "1000009", "8420263"}))
    End Sub

    <Test>
    Public Sub OngeldigNummerRijdtNietVerder()
        F.RadioButton4.Checked = True
        F.CheckBox2.Checked = True
        ' An empty, a too short and an unknown number are each expected to keep train 512 at its
        ' terminus. The terminus announcement is still played.
        For Each nummer In {"", "51", "99912"}
            ' Reset on every pass because a successful continuation would have changed the number.
            F.TextBox1.Text = "512"
            F.TextBox2.Text = nummer
            F.ComboBox1.SelectedIndex = 5
            Opname.Clear()
            Klik("Button4_Click")
            Assert.That(F.TextBox1.Text, [Is].EqualTo("512"), nummer)
            Assert.That(F.ComboBox1.SelectedItem, [Is].EqualTo("Den Haag Centraal"), nummer)
            Assert.That(Opname, Has.Member("1000058"), nummer)
        Next
    End Sub

    <Test>
    Public Sub RetourMetOmgekeerdeHaltes()
        F.RadioButton3.Checked = True
        F.NumericUpDown2.Value = 1
        F.CheckBox4.Checked = True
        F.CheckBox5.Checked = True
        F.CheckedListBox1.SetItemChecked(1, False) 'Assen
        Roep("CheckedListBox1_MouseUp", Nothing, Nothing)
        F.ComboBox1.SelectedIndex = 4
        Klik("Button4_Click")
        Assert.That(F.TextBox1.Text, [Is].EqualTo("513"))
        Assert.That(Items(F.CheckedListBox1), [Is].EqualTo(Route513))
        ' Index 5 of Route513 is Assen, so the unchecked stop keeps its state in the reversed
        ' list.
        Assert.That(F.CheckedListBox1.GetItemChecked(5), [Is].False)
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route513.Where(Function(s) s <> "Assen").ToArray()))
        Assert.That(F.RadioButton5.Checked, [Is].True)
    End Sub

    <Test>
    Public Sub RetourNummerBinnenHetHonderdtal()
        F.RadioButton3.Checked = True
        F.NumericUpDown2.Value = 3
        F.TextBox1.Text = "598"
        F.ComboBox1.SelectedIndex = F.ComboBox1.Items.Count - 2
        Klik("Button4_Click")
        ' Worked example: 598 plus 3 would be 601; the expected 501 keeps the return number within
        ' the 500s.
        Assert.That(F.TextBox1.Text, [Is].EqualTo("501"))
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route513))
    End Sub
End Class
