<TestFixture>
Public Class RouteTests
    Inherits Hulp

    Private Shared ReadOnly Route512 As String() = {"Groningen", "Assen", "Zwolle", "Amersfoort", "Utrecht Centraal", "Gouda", "Den Haag Centraal"}

    <Test>
    Public Sub J1_StartVultLijstenEnInstellingen()
        Assert.That(F.Width, [Is].EqualTo(400))
        Assert.That(F.ComboBox10.Items.Count, [Is].GreaterThan(300))
        Assert.That(F.ComboBox9.Items(0), [Is].EqualTo("Januari"))
        Assert.That(F.ComboBox5.Items.Count, [Is].EqualTo(22))
        Assert.That(F.ComboBox5.SelectedIndex, [Is].EqualTo(Global.RIS.My.Settings.num4))
        Assert.That(F.Label31.Text, [Is].EqualTo(CStr(Global.RIS.My.Settings.omr)))
        Assert.That(F.Timer2.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub J2_TreinnummerGeeftRoute()
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512))
        Assert.That(Items(F.CheckedListBox1), [Is].EqualTo(Route512))
        Assert.That(F.Label10.Text, [Is].EqualTo("Intercity"))
        Assert.That(F.Label4.Text, [Is].EqualTo("Groningen - Den Haag Centraal"))
        Assert.That(F.ComboBox1.SelectedIndex, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub J2_OnevenNummerRijdtTerugOnbekendNummerVraagtOpnieuw()
        F.TextBox1.Text = "513"
        Assert.That(Items(F.ComboBox1), [Is].EqualTo(Route512.Reverse().ToArray()))
        Assert.That(F.Label4.Text, [Is].EqualTo("Den Haag Centraal - Groningen"))
        F.TextBox1.Text = "99912"
        Assert.That(F.ComboBox1.Items.Count, [Is].EqualTo(0))
        Assert.That(F.Label4.Text, [Is].EqualTo("Voer treinnummer in"))
        F.TextBox1.Text = "51"
        Assert.That(F.Label10.Text, [Is].EqualTo("Voer treinnummer in"))
        Dim letter As New KeyPressEventArgs("a"c)
        Roep("TextBox1_KeyPress", F.TextBox1, letter)
        Assert.That(letter.Handled, [Is].True)
    End Sub
End Class
