<TestFixture>
Public Class SneltoetsTests
    Inherits Hulp

    Private Sub Druk(toets As Keys)
        Roep("Form1_KeyDown", F, New KeyEventArgs(toets))
    End Sub

    <Test>
    Public Sub SneltoetsInstellen()
        Klik("Button18_Click")
        Druk(Keys.Home)
        Assert.That(F.Label31.Text, [Is].EqualTo(CStr(CInt(Keys.Home))))
        Assert.That(F.Label34.Text, [Is].EqualTo("Home"))
        Assert.That(Global.RIS.My.Settings.omr, [Is].EqualTo(CInt(Keys.Home)))
        Druk(Keys.End) 'het instellen is voorbij
        Assert.That(F.Label31.Text, [Is].EqualTo(CStr(CInt(Keys.Home))))

        Klik("Button19_Click")
        Druk(Keys.Home) 'al de omroep-toets
        Assert.That(F.Label29.Text, [Does].StartWith("Toets is al in gebruik!"))
        Druk(Keys.Enter)
        Assert.That(F.Label29.Text, [Does].StartWith("Ongeldige toets!"))
        Assert.That(F.Label30.Text, [Is].EqualTo(CStr(Global.RIS.My.Settings.her)))
        For i = 0 To 11 'Timer3 laat het instellen na elf tikken vallen
            Roep("Timer3_Tick", Nothing, EventArgs.Empty)
        Next
        Druk(Keys.F5)
        Assert.That(F.Label30.Text, [Is].Not.EqualTo(CStr(CInt(Keys.F5))))
        Assert.That(F.Label29.Text, [Is].Empty)

        Klik("Button18_Click")
        Druk(Keys.NumPad1)
        Assert.That(Global.RIS.My.Settings.omr, [Is].EqualTo(CInt(Keys.NumPad1)))
    End Sub

    ''' <summary>Houdt de toetsen twee seconden in op het X-scherm (xdotool laat ze los zodra het stopt) en laat Timer2 tikken.</summary>
    Private Sub TikMet(ParamArray toetsen As String())
        Dim houd = Process.Start("xdotool", "keydown " & String.Join(" ", toetsen) & " sleep 2 keyup " & String.Join(" ", toetsen))
        Threading.Thread.Sleep(800)
        Roep("Timer2_Tick", Nothing, EventArgs.Empty)
        houd.WaitForExit()
    End Sub

    <Test>
    Public Sub SneltoetsInDeSimulator()
        'niet als eigen kindproces gestart (Mono geeft dat de volledige padnaam), zoals de simulator naast RIS draait
        Dim schil = Process.Start("sh", "-c ""'" & AppDomain.CurrentDomain.BaseDirectory & "../../../stubs/train-simulator.sh'; true""")
        Try
            For i = 1 To 50
                If Roep("IsProcessRunning", "Train Simulator") Then Exit For
                Threading.Thread.Sleep(100)
            Next
            TikMet("KP_1") 'de omroep-toets NumLock 1 (97)
            Assert.That(F.ComboBox1.SelectedItem, [Is].EqualTo("Assen"))
            Assert.That(Opname, [Is].EqualTo({"1000002", "8420073"}))
            Opname.Clear()
            TikMet("Control_L", "KP_1")
            Assert.That(Opname, [Is].Empty)
            F.ComboBox5.SelectedIndex = 1
            TikMet("KP_4")
            Assert.That(Opname, [Is].EqualTo({"1000006"}))
            Opname.Clear()
        Finally
            Process.Start("pkill", "-f ""Train Simulator""").WaitForExit()
            schil.WaitForExit()
        End Try
        TikMet("KP_1")
        Assert.That(Opname, [Is].Empty, "zonder simulator geen sneltoetsen")
    End Sub
End Class
