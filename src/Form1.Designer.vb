<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(16, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(267, 50)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Step 1: Building parameters"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(291, 15)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(267, 50)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Step 2: Connected services"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(565, 15)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(267, 50)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Step 3: Results / LPS"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Location = New System.Drawing.Point(840, 15)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(267, 50)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Step 4: Relative quantities"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(16, 75)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(250, 24)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Show explanations"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1091, 26)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "1. Building general properties"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 142)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(330, 22)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Type of structure"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(16, 166)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(330, 276)
        Me.ListBox1.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 452)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 22)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Service to the public"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(16, 476)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(330, 52)
        Me.ListBox2.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(370, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 30)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Cultural heritage"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"No heritage value", "Irreplaceable value"})
        Me.ComboBox1.Location = New System.Drawing.Point(680, 142)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(427, 24)
        Me.ComboBox1.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(370, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 30)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Thunderstorm days per year"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(680, 180)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 22)
        Me.TextBox1.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(770, 180)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(337, 30)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "See maps below and write days on the left"
        Me.Label26.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(370, 218)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 30)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Structure location"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Surrounded by higher objects or trees", "Surrounded by objects or trees of the same height or smaller", "Isolated, no other objects or trees in a distance of 3*H", "Isolated on a hilltop or a knoll"})
        Me.ComboBox2.Location = New System.Drawing.Point(680, 218)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(427, 24)
        Me.ComboBox2.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(370, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(300, 30)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Structure environment"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Rural", "Suburban", "Urban", "Urban with tall buildings (>20m tall)"})
        Me.ComboBox3.Location = New System.Drawing.Point(680, 256)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(427, 24)
        Me.ComboBox3.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(370, 294)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(300, 30)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Floor surface type inside building"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Agricultural, concrete", "Marble, ceramic", "Gravel, moquette, carpets", "Asphalt, linoleum, wood"})
        Me.ComboBox4.Location = New System.Drawing.Point(680, 294)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(427, 24)
        Me.ComboBox4.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(370, 332)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(300, 30)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Level of panic"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"No special hazard", "Low level of panic (<100persons)", "Average level of panic (100-1000persons)", "Difficulty of evacuation (hospitals)", "High level of panic (>1000persons)"})
        Me.ComboBox5.Location = New System.Drawing.Point(680, 332)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(427, 24)
        Me.ComboBox5.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(370, 370)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(300, 30)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Risk of fire or explosion of structure"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Explosive atmoshpere for long periods", "Explosive atmoshpere occasionally", "Explosive atmoshpere for short periods", "High risk of fire", "Ordinary risk of fire", "Low risk of fire", "No risk of fire"})
        Me.ComboBox6.Location = New System.Drawing.Point(680, 370)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(427, 24)
        Me.ComboBox6.TabIndex = 24
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(370, 408)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(300, 38)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Hours per year for which persons are present at the structure"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"24 hours (2 hours per month)", "120 hours (10 hours per month)", "730 hours (2 hours per day)", "3650 hours (10 hours per day)", "4380 hours (12 hours per day)", "8760 hours (24 hours per day)", "Other"})
        Me.ComboBox8.Location = New System.Drawing.Point(680, 408)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(427, 24)
        Me.ComboBox8.TabIndex = 26
        '
        'Label28
        '
        Me.Label28.Enabled = False
        Me.Label28.Location = New System.Drawing.Point(370, 452)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(300, 30)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "Please enter hours manually"
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(680, 452)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(80, 22)
        Me.TextBox10.TabIndex = 28
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Blue
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(16, 540)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(1091, 26)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "2. Building geometrical properties"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 572)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(1091, 36)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Caution: If the structure is separated from the rest of the building by fire proof walls, and is vertical, then input below only the structure dimensions"
        Me.Label12.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 614)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(210, 24)
        Me.RadioButton1.TabIndex = 31
        Me.RadioButton1.Text = "Rectangular shape"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(236, 614)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(210, 24)
        Me.RadioButton2.TabIndex = 32
        Me.RadioButton2.Text = "Cylindrical shape"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(456, 614)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(210, 24)
        Me.RadioButton3.TabIndex = 33
        Me.RadioButton3.Text = "Shape L"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(676, 614)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(210, 24)
        Me.RadioButton4.TabIndex = 34
        Me.RadioButton4.Text = "Shape Π"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 650)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(200, 24)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Height (m)"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(220, 650)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 22)
        Me.TextBox2.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 684)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 24)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Length (m)"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(220, 684)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 22)
        Me.TextBox3.TabIndex = 38
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(16, 718)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 24)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Width (m)"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(220, 718)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 22)
        Me.TextBox4.TabIndex = 40
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 752)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(200, 24)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "Length2 (m)"
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(220, 752)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 22)
        Me.TextBox5.TabIndex = 42
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(16, 786)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(200, 24)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "Width2 (m)"
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(220, 786)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 22)
        Me.TextBox6.TabIndex = 44
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(16, 820)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(200, 24)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "Length3 (m)"
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(220, 820)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 22)
        Me.TextBox7.TabIndex = 46
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 854)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(200, 24)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "Width3 (m)"
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(220, 854)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 22)
        Me.TextBox8.TabIndex = 48
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(370, 650)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(420, 30)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Protrusion existance"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"No", "Yes"})
        Me.ComboBox9.Location = New System.Drawing.Point(800, 650)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(120, 24)
        Me.ComboBox9.TabIndex = 50
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(370, 684)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(420, 30)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "Protrusion height (m)"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(800, 684)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(120, 22)
        Me.TextBox9.TabIndex = 52
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(370, 718)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(420, 30)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "Metallic construction"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox7.Location = New System.Drawing.Point(800, 718)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(120, 24)
        Me.ComboBox7.TabIndex = 54
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(370, 752)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(420, 30)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "Is the structure constructed from continuous metal shield"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"No", "Yes"})
        Me.ComboBox10.Location = New System.Drawing.Point(800, 752)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(120, 24)
        Me.ComboBox10.TabIndex = 56
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(370, 786)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(420, 30)
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "Please enter the distance (m) between structural steel columns"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(800, 786)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(120, 22)
        Me.TextBox11.TabIndex = 58
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(370, 830)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(420, 24)
        Me.Label13.TabIndex = 59
        Me.Label13.Text = "Collection area (m2)"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(370, 864)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(420, 24)
        Me.Label14.TabIndex = 60
        Me.Label14.Text = "External collection area (m2)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1124, 900)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Name = "Form1"
        Me.Text = "Step 1: Building parameters"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

End Class
