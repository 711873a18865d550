''' <summary>
''' Gedeelde opzet: het standaardexemplaar van Form1 (dat Gegevens vult) wordt één keer getoond,
''' elke test begint met de standaardkeuzes, en de fragmenten die afspelen opvraagt worden
''' opgenomen door een ResourceManager die de echte (stille) opnamen teruggeeft.
''' </summary>
Public MustInherit Class Hulp
    ''' <summary>
    ''' Shared by every fixture and test; Beginstand clears it, so a test only sees the resource
    ''' names fetched after its own setup.
    ''' </summary>
    Protected Shared Opname As New List(Of String)

    Private Class OpnemendeResourceManager
        Inherits System.Resources.ResourceManager
        ''' <summary>
        ''' Reads from the same resource set as the program's own assembly, so the recorded lookups
        ''' still return the real objects.
        ''' </summary>
        Public Sub New()
            MyBase.New("RIS.Resources", GetType(Global.RIS.Form1).Assembly)
        End Sub
        Public Overrides Function GetObject(name As String, culture As Globalization.CultureInfo) As Object
            ' The first character of each name is dropped before it is recorded, so a name must
            ' have at least one character or Substring throws.
            Opname.Add(name.Substring(1))
            Return MyBase.GetObject(name, culture)
        End Function
    End Class

    Protected ReadOnly Property F As Global.RIS.Form1
        Get
            Return Global.RIS.My.MyProject.Forms.Form1
        End Get
    End Property

    <OneTimeSetUp>
    Public Sub Starten()
        ' The generated resources class keeps its manager in the private shared field resourceMan;
        ' replacing it before the form is shown routes later lookups through the recording
        ' manager.
        GetType(Global.RIS.Form1).Assembly.GetType("RIS.My.Resources.Resources").GetField("resourceMan", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, New OpnemendeResourceManager())
        If Not F.Visible Then F.Show()
        Application.DoEvents()
    End Sub

    <SetUp>
    Public Sub Beginstand()
        F.RadioButton1.Checked = True
        F.RadioButton5.Checked = True
        For Each c In {F.CheckBox1, F.CheckBox2, F.CheckBox3, F.CheckBox4, F.CheckBox5, F.CheckBox6, F.RadioButton9, F.RadioButton10, F.RadioButton11}
            c.Checked = False
        Next
        F.TextBox2.Text = ""
        F.TextBox1.Text = ""
        ' Clearing first makes sure the text really changes even when the previous test left
        ' "512", so the form handles the train number again.
        F.TextBox1.Text = "512" 'Intercity Groningen - Den Haag Centraal
        Opname.Clear()
    End Sub

    Protected Function Roep(naam As String, ParamArray args As Object()) As Object
        ' Public and non-public instance methods are both found; an unknown name makes GetMethod
        ' return Nothing and the call fails.
        Return GetType(Global.RIS.Form1).GetMethod(naam, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(F, args)
    End Function

    Protected Sub Klik(handler As String)
        Roep(handler, Nothing, EventArgs.Empty)
    End Sub

    Protected Function Items(lijst As Object) As String()
        Dim uit As New List(Of String)
        ' Late-bound, so this works for both ComboBox and CheckedListBox.
        For Each i In lijst.Items
            uit.Add(i.ToString)
        Next
        Return uit.ToArray
    End Function
End Class
