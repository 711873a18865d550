<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public treinsoorten As String()
    Public omroepberichten As String()
    Public maanden As String()
    ''' <summary>
    ''' Stop marks ("1" or "0") per stop for the return trip; Button4_Click fills them.
    ''' </summary>
    Dim geselect(377) As String

    Public Sub New()
        InitializeComponent()
        ' Gegevens fills treinseries rows up to 98 (columns up to 30 are read) and stations rows up to 377 of 5 columns.
        ReDim treinseries(98, 30)
        ReDim stations(377, 4)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.uitbreiden = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        Me.Timer1.Interval = 100
        Me.Timer2.Interval = 200
        Me.Timer3.Interval = 500
        Me.Timer4.Interval = 1000
        Me.SaveFileDialog1.Filter = "RIS-route (*.ris)|*.ris|Alle bestanden (*.*)|*.*"
        Me.SaveFileDialog1.DefaultExt = "ris"
        Me.OpenFileDialog1.Filter = "RIS-route (*.ris)|*.ris|Alle bestanden (*.*)|*.*"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(400, 8)
        Me.PictureBox1.BackColor = System.Drawing.Color.Gold
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 20)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(95, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 15)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(190, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(190, 15)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(370, 15)
        Me.Label4.Text = "Voer treinnummer in"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(10, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(210, 21)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(225, 59)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.Text = "Omroep"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(305, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 15)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(225, 84)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.Text = "Herhaal"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(305, 89)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(75, 15)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(225, 109)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.Text = "Aankondig"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(305, 114)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(75, 15)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(10, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 46)
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(200, 20)
        Me.RadioButton1.Text = "Normaal"
        Me.RadioButton1.Checked = True
        Me.Panel1.Controls.Add(Me.RadioButton1)
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(0, 22)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(200, 20)
        Me.RadioButton2.Text = "Ik denk dat"
        Me.Panel1.Controls.Add(Me.RadioButton2)
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(10, 135)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(210, 20)
        Me.CheckBox6.Text = "Extra trein bij eindpunt"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.Location = New System.Drawing.Point(10, 160)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(210, 150)
        Me.CheckedListBox1.CheckOnClick = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(225, 160)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.Text = "Omhoog"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(225, 185)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.Text = "Omlaag"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(225, 210)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.Text = "Verwijder"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(305, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.Text = "Alles"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(305, 185)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.Text = "Niets"
        '
        'ComboBox10
        '
        Me.ComboBox10.Location = New System.Drawing.Point(225, 237)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(155, 21)
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(225, 262)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 23)
        Me.Button1.Text = "Invoegen"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(225, 287)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.Text = "Openen"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(305, 287)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.Text = "Opslaan"
        '
        'ComboBox11
        '
        Me.ComboBox11.Location = New System.Drawing.Point(10, 318)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(210, 21)
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(10, 345)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(75, 20)
        Me.RadioButton5.Text = "Geen"
        Me.RadioButton5.Checked = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(90, 345)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(75, 20)
        Me.RadioButton3.Text = "Retour"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(170, 345)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(115, 20)
        Me.RadioButton4.Text = "Rijdt verder als"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(290, 344)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(90, 20)
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(10, 370)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(115, 20)
        Me.CheckBox2.Text = "Omroepen"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(130, 370)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox3.Text = "Daarna retour"
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(10, 395)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(370, 110)
        Me.GroupBox9.Text = "Haltes van de volgende trein"
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.Location = New System.Drawing.Point(8, 18)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(354, 85)
        Me.CheckedListBox2.CheckOnClick = True
        Me.GroupBox9.Controls.Add(Me.CheckedListBox2)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 515)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(125, 15)
        Me.Label18.Text = "Nummer ophogen met"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(140, 512)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(195, 515)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 15)
        Me.Label19.Text = "(retour)"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 540)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(175, 20)
        Me.CheckBox4.Text = "Haltes meenemen"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(190, 540)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(190, 20)
        Me.CheckBox5.Text = "Eenmalig retour"
        '
        'uitbreiden
        '
        Me.uitbreiden.Location = New System.Drawing.Point(10, 570)
        Me.uitbreiden.Name = "uitbreiden"
        Me.uitbreiden.Size = New System.Drawing.Size(370, 25)
        Me.uitbreiden.Text = "Meer opties"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 600)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(10, 10)
        Me.RichTextBox1.Visible = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(400, 10)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(265, 70)
        Me.GroupBox11.Text = "Waarschuwing"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(8, 18)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(125, 20)
        Me.RadioButton10.Text = "Elke halte"
        Me.GroupBox11.Controls.Add(Me.RadioButton10)
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(8, 42)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(180, 20)
        Me.RadioButton9.Text = "Overstap en eindpunt"
        Me.GroupBox11.Controls.Add(Me.RadioButton9)
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(135, 18)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(125, 20)
        Me.RadioButton11.Text = "Alleen eindpunt"
        Me.GroupBox11.Controls.Add(Me.RadioButton11)
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(400, 85)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(265, 75)
        Me.GroupBox10.Text = "Begroeting"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox1.Text = "Begroeting"
        Me.GroupBox10.Controls.Add(Me.CheckBox1)
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(110, 16)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(145, 21)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroupBox10.Controls.Add(Me.ComboBox2)
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(8, 45)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.GroupBox10.Controls.Add(Me.NumericUpDown3)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(48, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(15, 15)
        Me.Label36.Text = "u"
        Me.GroupBox10.Controls.Add(Me.Label36)
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(65, 45)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.GroupBox10.Controls.Add(Me.NumericUpDown4)
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(105, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(15, 15)
        Me.Label37.Text = "m"
        Me.GroupBox10.Controls.Add(Me.Label37)
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(122, 45)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.GroupBox10.Controls.Add(Me.NumericUpDown5)
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(162, 48)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(15, 15)
        Me.Label38.Text = "s"
        Me.GroupBox10.Controls.Add(Me.Label38)
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(180, 44)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(40, 23)
        Me.Button21.Text = "Start"
        Me.GroupBox10.Controls.Add(Me.Button21)
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(220, 44)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(40, 23)
        Me.Button22.Text = "Stop"
        Me.GroupBox10.Controls.Add(Me.Button22)
        '
        'ComboBox5
        '
        Me.ComboBox5.Location = New System.Drawing.Point(400, 166)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(585, 165)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 23)
        Me.Button12.Text = "Num 4"
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(400, 191)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(585, 190)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 23)
        Me.Button13.Text = "Num 5"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(400, 216)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(585, 215)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(80, 23)
        Me.Button14.Text = "Num 6"
        '
        'ComboBox8
        '
        Me.ComboBox8.Location = New System.Drawing.Point(400, 241)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(585, 240)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 23)
        Me.Button15.Text = "Num 7"
        '
        'ComboBox7
        '
        Me.ComboBox7.Location = New System.Drawing.Point(400, 266)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(585, 265)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 23)
        Me.Button16.Text = "Num 8"
        '
        'ComboBox6
        '
        Me.ComboBox6.Location = New System.Drawing.Point(400, 291)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(585, 290)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 23)
        Me.Button17.Text = "Num 9"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(400, 318)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(130, 45)
        Me.GroupBox3.Text = "Dienstregeling"
        '
        'ComboBox9
        '
        Me.ComboBox9.Location = New System.Drawing.Point(8, 16)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(114, 21)
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroupBox3.Controls.Add(Me.ComboBox9)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(535, 318)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(130, 45)
        Me.GroupBox1.Text = "Niet verder dan"
        '
        'ComboBox12
        '
        Me.ComboBox12.Location = New System.Drawing.Point(8, 16)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(114, 21)
        Me.GroupBox1.Controls.Add(Me.ComboBox12)
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(400, 366)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(265, 45)
        Me.GroupBox7.Text = "Werkzaamheden tussen"
        '
        'ComboBox13
        '
        Me.ComboBox13.Location = New System.Drawing.Point(8, 16)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroupBox7.Controls.Add(Me.ComboBox13)
        '
        'ComboBox14
        '
        Me.ComboBox14.Location = New System.Drawing.Point(135, 16)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(122, 21)
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroupBox7.Controls.Add(Me.ComboBox14)
        '
        'ComboBox15
        '
        Me.ComboBox15.Location = New System.Drawing.Point(400, 418)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(265, 21)
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(400, 448)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(100, 23)
        Me.Button18.Text = "Omroep-toets"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(505, 453)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 15)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(610, 453)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 15)
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(400, 475)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(100, 23)
        Me.Button19.Text = "Herhaal-toets"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(505, 480)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 15)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(610, 480)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(55, 15)
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(400, 502)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(100, 23)
        Me.Button20.Text = "Aankondig-toets"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(505, 507)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 15)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(610, 507)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 15)
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(400, 530)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(265, 30)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(400, 565)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(130, 15)
        Me.LinkLabel1.Text = "Website"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(540, 565)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(125, 15)
        Me.LinkLabel2.Text = "E-mail"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(675, 605)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.uitbreiden)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.Text = "Reizigers Informatie Systeem"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents uitbreiden As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
