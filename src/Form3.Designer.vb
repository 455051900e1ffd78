<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.LabelR1 = New System.Windows.Forms.Label()
        Me.LabelRT1 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.LabelR2 = New System.Windows.Forms.Label()
        Me.LabelRT2 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.LabelR3 = New System.Windows.Forms.Label()
        Me.LabelRT3 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.LabelR4 = New System.Windows.Forms.Label()
        Me.LabelRT4 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LabelRA1 = New System.Windows.Forms.Label()
        Me.LabelRA2 = New System.Windows.Forms.Label()
        Me.LabelRA3 = New System.Windows.Forms.Label()
        Me.LabelRA4 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LabelRU1 = New System.Windows.Forms.Label()
        Me.LabelRU2 = New System.Windows.Forms.Label()
        Me.LabelRU3 = New System.Windows.Forms.Label()
        Me.LabelRU4 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LabelRB1 = New System.Windows.Forms.Label()
        Me.LabelRB2 = New System.Windows.Forms.Label()
        Me.LabelRB3 = New System.Windows.Forms.Label()
        Me.LabelRB4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LabelRV1 = New System.Windows.Forms.Label()
        Me.LabelRV2 = New System.Windows.Forms.Label()
        Me.LabelRV3 = New System.Windows.Forms.Label()
        Me.LabelRV4 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LabelRC1 = New System.Windows.Forms.Label()
        Me.LabelRC2 = New System.Windows.Forms.Label()
        Me.LabelRC3 = New System.Windows.Forms.Label()
        Me.LabelRC4 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LabelRM1 = New System.Windows.Forms.Label()
        Me.LabelRM2 = New System.Windows.Forms.Label()
        Me.LabelRM3 = New System.Windows.Forms.Label()
        Me.LabelRM4 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LabelRW1 = New System.Windows.Forms.Label()
        Me.LabelRW2 = New System.Windows.Forms.Label()
        Me.LabelRW3 = New System.Windows.Forms.Label()
        Me.LabelRW4 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LabelRZ1 = New System.Windows.Forms.Label()
        Me.LabelRZ2 = New System.Windows.Forms.Label()
        Me.LabelRZ3 = New System.Windows.Forms.Label()
        Me.LabelRZ4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(16, 15)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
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
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(267, 50)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Step 2: Connected services"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(565, 15)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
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
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(267, 50)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Step 4: Relative quantities"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(700, 26)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Lightning Protection Methods"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(700, 40)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "1. to reduce the probability that a flash to a structure will cause physical damage"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(700, 280)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lightning Protection System (LPS)"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(12, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "No LPS System"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(12, 50)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "class of LPS  : IV"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(12, 78)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "class of LPS  : III"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(12, 106)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "class of LPS  : II"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(12, 134)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "class of LPS  : I"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(12, 162)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(676, 44)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = "class of LPS  : I and additionally  having a continuous metal or reinforced concrete framework acting as a natural down conductor system"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(12, 208)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(676, 62)
        Me.RadioButton7.TabIndex = 6
        Me.RadioButton7.Text = "class of LPS  : I and additionally  having a metal roof with a complete protection against lightning strikes and a continuous metal or reinforced concrete framework acting as a natural down conductor system"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 446)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(700, 40)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "2. to reduce the probability that a flash to a structure will cause failures of internal systems"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton12)
        Me.GroupBox2.Controls.Add(Me.RadioButton11)
        Me.GroupBox2.Controls.Add(Me.RadioButton10)
        Me.GroupBox2.Controls.Add(Me.RadioButton9)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 488)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(700, 206)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Surge Protective Device (SPD)"
        '
        'RadioButton8
        '
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Location = New System.Drawing.Point(12, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "No coordinated SPD system "
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(12, 50)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(676, 44)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.Text = "SPD system designed for LPL :  III- IV (LPL :  Lightning Protection Level)"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(12, 96)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton10.TabIndex = 2
        Me.RadioButton10.Text = "SPD system designed for LPL :  II"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(12, 124)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton11.TabIndex = 3
        Me.RadioButton11.Text = "SPD system designed for LPL :  I"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(12, 152)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(676, 44)
        Me.RadioButton12.TabIndex = 4
        Me.RadioButton12.Text = "SPD system designed for LPL :  I and are  used SPDs with better characteristics (higher nominal current, Lower protective level Up etc)"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 704)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(700, 40)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "3. to reduce the probability that a flash to a structure will cause shock to living beings due to dangerous touch voltages and step voltages"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 746)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(700, 206)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(12, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(676, 26)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "No protection measures"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(12, 40)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(676, 26)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Warning notices (near the LPS conductor)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(12, 68)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(676, 44)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Electrical Insulation (e.g. at least 3mm cross-linked polyethylene) of exposed parts (e.g. down conductors)"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(12, 114)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(676, 26)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Effective soil equipotentialization"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(12, 142)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(676, 26)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Physical restrictions (e.g. around down conductors)"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(12, 170)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(676, 26)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "Building framework used as a down conductor system"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 962)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(700, 40)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "4. to reduce the probability that a flash to  an entering line will cause shock to living beings due to dangerous touch voltages"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.RadioButton15)
        Me.GroupBox4.Controls.Add(Me.RadioButton14)
        Me.GroupBox4.Controls.Add(Me.RadioButton13)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 1004)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(700, 150)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        '
        'RadioButton13
        '
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(12, 12)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "No protection measures"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(12, 40)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(676, 44)
        Me.RadioButton14.TabIndex = 1
        Me.RadioButton14.Text = "Electrical insulation (the external wiring system with the internal wiring system e.g with transformer)"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(12, 86)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton15.TabIndex = 2
        Me.RadioButton15.Text = "Physical restrictions"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(676, 26)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "It is assumed that there are no warning notices near the entering lines"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 1164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(700, 26)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "5. Provisions taken to reduce the consequence of fire"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.RadioButton18)
        Me.GroupBox5.Controls.Add(Me.RadioButton17)
        Me.GroupBox5.Controls.Add(Me.RadioButton16)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 1192)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(700, 204)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        '
        'RadioButton16
        '
        Me.RadioButton16.Checked = True
        Me.RadioButton16.Location = New System.Drawing.Point(12, 12)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(676, 26)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "No provisions"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(12, 40)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(676, 62)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.Text = "One of the following provisions: extinguishers, fixed manually operated extinguishing installations, automatic alarm installations, hydrantants, fire compartments, escape routes"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.Location = New System.Drawing.Point(12, 104)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(676, 62)
        Me.RadioButton18.TabIndex = 2
        Me.RadioButton18.Text = "One of the following provisions: fixed manually operated extinguishing installations, automatic alarm installations (Only if protected against overvoltages and other damages and if firemen can arrive in less than 10min)"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(676, 26)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Risk of explosion was selected. rp=1"
        Me.Label14.Visible = False
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(740, 80)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(170, 36)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Refresh"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(740, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(370, 70)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "If cells 'R' are red (higher value than R limit) then update measures for lightning protection methods from the left column and press 'Refresh'"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LabelRT4)
        Me.GroupBox7.Controls.Add(Me.LabelR4)
        Me.GroupBox7.Controls.Add(Me.Label208)
        Me.GroupBox7.Controls.Add(Me.LabelRT3)
        Me.GroupBox7.Controls.Add(Me.LabelR3)
        Me.GroupBox7.Controls.Add(Me.Label209)
        Me.GroupBox7.Controls.Add(Me.LabelRT2)
        Me.GroupBox7.Controls.Add(Me.LabelR2)
        Me.GroupBox7.Controls.Add(Me.Label210)
        Me.GroupBox7.Controls.Add(Me.LabelRT1)
        Me.GroupBox7.Controls.Add(Me.LabelR1)
        Me.GroupBox7.Controls.Add(Me.Label211)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label255)
        Me.GroupBox7.Location = New System.Drawing.Point(740, 200)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(370, 218)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Risks"
        '
        'Label255
        '
        Me.Label255.Location = New System.Drawing.Point(180, 22)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(90, 40)
        Me.Label255.TabIndex = 0
        Me.Label255.Text = "Calculated R x 10E-6"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(272, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 40)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Tolerable Rt x 10E-6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.Location = New System.Drawing.Point(10, 66)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(168, 34)
        Me.Label211.TabIndex = 2
        Me.Label211.Text = "L1: Loss of human life"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelR1
        '
        Me.LabelR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelR1.Location = New System.Drawing.Point(180, 69)
        Me.LabelR1.Name = "LabelR1"
        Me.LabelR1.Size = New System.Drawing.Size(90, 28)
        Me.LabelR1.TabIndex = 3
        Me.LabelR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRT1
        '
        Me.LabelRT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRT1.Location = New System.Drawing.Point(272, 69)
        Me.LabelRT1.Name = "LabelRT1"
        Me.LabelRT1.Size = New System.Drawing.Size(90, 28)
        Me.LabelRT1.TabIndex = 4
        Me.LabelRT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.Location = New System.Drawing.Point(10, 102)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(168, 34)
        Me.Label210.TabIndex = 5
        Me.Label210.Text = "L2: Loss of service to the public"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelR2
        '
        Me.LabelR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelR2.Location = New System.Drawing.Point(180, 105)
        Me.LabelR2.Name = "LabelR2"
        Me.LabelR2.Size = New System.Drawing.Size(90, 28)
        Me.LabelR2.TabIndex = 6
        Me.LabelR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRT2
        '
        Me.LabelRT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRT2.Location = New System.Drawing.Point(272, 105)
        Me.LabelRT2.Name = "LabelRT2"
        Me.LabelRT2.Size = New System.Drawing.Size(90, 28)
        Me.LabelRT2.TabIndex = 7
        Me.LabelRT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.Location = New System.Drawing.Point(10, 138)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(168, 34)
        Me.Label209.TabIndex = 8
        Me.Label209.Text = "L3: Loss of cultural heritage"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelR3
        '
        Me.LabelR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelR3.Location = New System.Drawing.Point(180, 141)
        Me.LabelR3.Name = "LabelR3"
        Me.LabelR3.Size = New System.Drawing.Size(90, 28)
        Me.LabelR3.TabIndex = 9
        Me.LabelR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRT3
        '
        Me.LabelRT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRT3.Location = New System.Drawing.Point(272, 141)
        Me.LabelRT3.Name = "LabelRT3"
        Me.LabelRT3.Size = New System.Drawing.Size(90, 28)
        Me.LabelRT3.TabIndex = 10
        Me.LabelRT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(10, 174)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(168, 34)
        Me.Label208.TabIndex = 11
        Me.Label208.Text = "L4: Economic loss"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelR4
        '
        Me.LabelR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelR4.Location = New System.Drawing.Point(180, 177)
        Me.LabelR4.Name = "LabelR4"
        Me.LabelR4.Size = New System.Drawing.Size(90, 28)
        Me.LabelR4.TabIndex = 12
        Me.LabelR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRT4
        '
        Me.LabelRT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRT4.Location = New System.Drawing.Point(272, 177)
        Me.LabelRT4.Name = "LabelRT4"
        Me.LabelRT4.Size = New System.Drawing.Size(90, 28)
        Me.LabelRT4.TabIndex = 13
        Me.LabelRT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LabelRZ4)
        Me.GroupBox6.Controls.Add(Me.LabelRZ3)
        Me.GroupBox6.Controls.Add(Me.LabelRZ2)
        Me.GroupBox6.Controls.Add(Me.LabelRZ1)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.LabelRW4)
        Me.GroupBox6.Controls.Add(Me.LabelRW3)
        Me.GroupBox6.Controls.Add(Me.LabelRW2)
        Me.GroupBox6.Controls.Add(Me.LabelRW1)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.LabelRM4)
        Me.GroupBox6.Controls.Add(Me.LabelRM3)
        Me.GroupBox6.Controls.Add(Me.LabelRM2)
        Me.GroupBox6.Controls.Add(Me.LabelRM1)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.LabelRC4)
        Me.GroupBox6.Controls.Add(Me.LabelRC3)
        Me.GroupBox6.Controls.Add(Me.LabelRC2)
        Me.GroupBox6.Controls.Add(Me.LabelRC1)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.LabelRV4)
        Me.GroupBox6.Controls.Add(Me.LabelRV3)
        Me.GroupBox6.Controls.Add(Me.LabelRV2)
        Me.GroupBox6.Controls.Add(Me.LabelRV1)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.LabelRB4)
        Me.GroupBox6.Controls.Add(Me.LabelRB3)
        Me.GroupBox6.Controls.Add(Me.LabelRB2)
        Me.GroupBox6.Controls.Add(Me.LabelRB1)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.LabelRU4)
        Me.GroupBox6.Controls.Add(Me.LabelRU3)
        Me.GroupBox6.Controls.Add(Me.LabelRU2)
        Me.GroupBox6.Controls.Add(Me.LabelRU1)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.LabelRA4)
        Me.GroupBox6.Controls.Add(Me.LabelRA3)
        Me.GroupBox6.Controls.Add(Me.LabelRA2)
        Me.GroupBox6.Controls.Add(Me.LabelRA1)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Location = New System.Drawing.Point(740, 428)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(370, 318)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Risk components"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(350, 36)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Click refresh to show the risk components"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(60, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 24)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "L1"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(136, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 24)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "L2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(212, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 24)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "L3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(288, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 24)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "L4"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 86)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 26)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "RA"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRA1
        '
        Me.LabelRA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRA1.Location = New System.Drawing.Point(60, 86)
        Me.LabelRA1.Name = "LabelRA1"
        Me.LabelRA1.Size = New System.Drawing.Size(72, 26)
        Me.LabelRA1.TabIndex = 6
        Me.LabelRA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRA2
        '
        Me.LabelRA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRA2.Location = New System.Drawing.Point(136, 86)
        Me.LabelRA2.Name = "LabelRA2"
        Me.LabelRA2.Size = New System.Drawing.Size(72, 26)
        Me.LabelRA2.TabIndex = 7
        Me.LabelRA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRA3
        '
        Me.LabelRA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRA3.Location = New System.Drawing.Point(212, 86)
        Me.LabelRA3.Name = "LabelRA3"
        Me.LabelRA3.Size = New System.Drawing.Size(72, 26)
        Me.LabelRA3.TabIndex = 8
        Me.LabelRA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRA4
        '
        Me.LabelRA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRA4.Location = New System.Drawing.Point(288, 86)
        Me.LabelRA4.Name = "LabelRA4"
        Me.LabelRA4.Size = New System.Drawing.Size(72, 26)
        Me.LabelRA4.TabIndex = 9
        Me.LabelRA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 114)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 26)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "RU"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRU1
        '
        Me.LabelRU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRU1.Location = New System.Drawing.Point(60, 114)
        Me.LabelRU1.Name = "LabelRU1"
        Me.LabelRU1.Size = New System.Drawing.Size(72, 26)
        Me.LabelRU1.TabIndex = 11
        Me.LabelRU1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRU2
        '
        Me.LabelRU2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRU2.Location = New System.Drawing.Point(136, 114)
        Me.LabelRU2.Name = "LabelRU2"
        Me.LabelRU2.Size = New System.Drawing.Size(72, 26)
        Me.LabelRU2.TabIndex = 12
        Me.LabelRU2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRU3
        '
        Me.LabelRU3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRU3.Location = New System.Drawing.Point(212, 114)
        Me.LabelRU3.Name = "LabelRU3"
        Me.LabelRU3.Size = New System.Drawing.Size(72, 26)
        Me.LabelRU3.TabIndex = 13
        Me.LabelRU3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRU4
        '
        Me.LabelRU4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRU4.Location = New System.Drawing.Point(288, 114)
        Me.LabelRU4.Name = "LabelRU4"
        Me.LabelRU4.Size = New System.Drawing.Size(72, 26)
        Me.LabelRU4.TabIndex = 14
        Me.LabelRU4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 142)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 26)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "RB"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRB1
        '
        Me.LabelRB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB1.Location = New System.Drawing.Point(60, 142)
        Me.LabelRB1.Name = "LabelRB1"
        Me.LabelRB1.Size = New System.Drawing.Size(72, 26)
        Me.LabelRB1.TabIndex = 16
        Me.LabelRB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRB2
        '
        Me.LabelRB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB2.Location = New System.Drawing.Point(136, 142)
        Me.LabelRB2.Name = "LabelRB2"
        Me.LabelRB2.Size = New System.Drawing.Size(72, 26)
        Me.LabelRB2.TabIndex = 17
        Me.LabelRB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRB3
        '
        Me.LabelRB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB3.Location = New System.Drawing.Point(212, 142)
        Me.LabelRB3.Name = "LabelRB3"
        Me.LabelRB3.Size = New System.Drawing.Size(72, 26)
        Me.LabelRB3.TabIndex = 18
        Me.LabelRB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRB4
        '
        Me.LabelRB4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB4.Location = New System.Drawing.Point(288, 142)
        Me.LabelRB4.Name = "LabelRB4"
        Me.LabelRB4.Size = New System.Drawing.Size(72, 26)
        Me.LabelRB4.TabIndex = 19
        Me.LabelRB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 170)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 26)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = "RV"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRV1
        '
        Me.LabelRV1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRV1.Location = New System.Drawing.Point(60, 170)
        Me.LabelRV1.Name = "LabelRV1"
        Me.LabelRV1.Size = New System.Drawing.Size(72, 26)
        Me.LabelRV1.TabIndex = 21
        Me.LabelRV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRV2
        '
        Me.LabelRV2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRV2.Location = New System.Drawing.Point(136, 170)
        Me.LabelRV2.Name = "LabelRV2"
        Me.LabelRV2.Size = New System.Drawing.Size(72, 26)
        Me.LabelRV2.TabIndex = 22
        Me.LabelRV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRV3
        '
        Me.LabelRV3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRV3.Location = New System.Drawing.Point(212, 170)
        Me.LabelRV3.Name = "LabelRV3"
        Me.LabelRV3.Size = New System.Drawing.Size(72, 26)
        Me.LabelRV3.TabIndex = 23
        Me.LabelRV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRV4
        '
        Me.LabelRV4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRV4.Location = New System.Drawing.Point(288, 170)
        Me.LabelRV4.Name = "LabelRV4"
        Me.LabelRV4.Size = New System.Drawing.Size(72, 26)
        Me.LabelRV4.TabIndex = 24
        Me.LabelRV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 198)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 26)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "RC"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRC1
        '
        Me.LabelRC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRC1.Location = New System.Drawing.Point(60, 198)
        Me.LabelRC1.Name = "LabelRC1"
        Me.LabelRC1.Size = New System.Drawing.Size(72, 26)
        Me.LabelRC1.TabIndex = 26
        Me.LabelRC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRC2
        '
        Me.LabelRC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRC2.Location = New System.Drawing.Point(136, 198)
        Me.LabelRC2.Name = "LabelRC2"
        Me.LabelRC2.Size = New System.Drawing.Size(72, 26)
        Me.LabelRC2.TabIndex = 27
        Me.LabelRC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRC3
        '
        Me.LabelRC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRC3.Location = New System.Drawing.Point(212, 198)
        Me.LabelRC3.Name = "LabelRC3"
        Me.LabelRC3.Size = New System.Drawing.Size(72, 26)
        Me.LabelRC3.TabIndex = 28
        Me.LabelRC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRC4
        '
        Me.LabelRC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRC4.Location = New System.Drawing.Point(288, 198)
        Me.LabelRC4.Name = "LabelRC4"
        Me.LabelRC4.Size = New System.Drawing.Size(72, 26)
        Me.LabelRC4.TabIndex = 29
        Me.LabelRC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 226)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 26)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "RM"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRM1
        '
        Me.LabelRM1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRM1.Location = New System.Drawing.Point(60, 226)
        Me.LabelRM1.Name = "LabelRM1"
        Me.LabelRM1.Size = New System.Drawing.Size(72, 26)
        Me.LabelRM1.TabIndex = 31
        Me.LabelRM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRM2
        '
        Me.LabelRM2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRM2.Location = New System.Drawing.Point(136, 226)
        Me.LabelRM2.Name = "LabelRM2"
        Me.LabelRM2.Size = New System.Drawing.Size(72, 26)
        Me.LabelRM2.TabIndex = 32
        Me.LabelRM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRM3
        '
        Me.LabelRM3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRM3.Location = New System.Drawing.Point(212, 226)
        Me.LabelRM3.Name = "LabelRM3"
        Me.LabelRM3.Size = New System.Drawing.Size(72, 26)
        Me.LabelRM3.TabIndex = 33
        Me.LabelRM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRM4
        '
        Me.LabelRM4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRM4.Location = New System.Drawing.Point(288, 226)
        Me.LabelRM4.Name = "LabelRM4"
        Me.LabelRM4.Size = New System.Drawing.Size(72, 26)
        Me.LabelRM4.TabIndex = 34
        Me.LabelRM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 254)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 26)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "RW"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRW1
        '
        Me.LabelRW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRW1.Location = New System.Drawing.Point(60, 254)
        Me.LabelRW1.Name = "LabelRW1"
        Me.LabelRW1.Size = New System.Drawing.Size(72, 26)
        Me.LabelRW1.TabIndex = 36
        Me.LabelRW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRW2
        '
        Me.LabelRW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRW2.Location = New System.Drawing.Point(136, 254)
        Me.LabelRW2.Name = "LabelRW2"
        Me.LabelRW2.Size = New System.Drawing.Size(72, 26)
        Me.LabelRW2.TabIndex = 37
        Me.LabelRW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRW3
        '
        Me.LabelRW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRW3.Location = New System.Drawing.Point(212, 254)
        Me.LabelRW3.Name = "LabelRW3"
        Me.LabelRW3.Size = New System.Drawing.Size(72, 26)
        Me.LabelRW3.TabIndex = 38
        Me.LabelRW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRW4
        '
        Me.LabelRW4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRW4.Location = New System.Drawing.Point(288, 254)
        Me.LabelRW4.Name = "LabelRW4"
        Me.LabelRW4.Size = New System.Drawing.Size(72, 26)
        Me.LabelRW4.TabIndex = 39
        Me.LabelRW4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 282)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 26)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "RZ"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRZ1
        '
        Me.LabelRZ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRZ1.Location = New System.Drawing.Point(60, 282)
        Me.LabelRZ1.Name = "LabelRZ1"
        Me.LabelRZ1.Size = New System.Drawing.Size(72, 26)
        Me.LabelRZ1.TabIndex = 41
        Me.LabelRZ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRZ2
        '
        Me.LabelRZ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRZ2.Location = New System.Drawing.Point(136, 282)
        Me.LabelRZ2.Name = "LabelRZ2"
        Me.LabelRZ2.Size = New System.Drawing.Size(72, 26)
        Me.LabelRZ2.TabIndex = 42
        Me.LabelRZ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRZ3
        '
        Me.LabelRZ3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRZ3.Location = New System.Drawing.Point(212, 282)
        Me.LabelRZ3.Name = "LabelRZ3"
        Me.LabelRZ3.Size = New System.Drawing.Size(72, 26)
        Me.LabelRZ3.TabIndex = 43
        Me.LabelRZ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRZ4
        '
        Me.LabelRZ4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRZ4.Location = New System.Drawing.Point(288, 282)
        Me.LabelRZ4.Name = "LabelRZ4"
        Me.LabelRZ4.Size = New System.Drawing.Size(72, 26)
        Me.LabelRZ4.TabIndex = 44
        Me.LabelRZ4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(740, 758)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(170, 24)
        Me.ComboBox1.TabIndex = 19
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1150, 940)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form3"
        Me.Text = "Step 3: Results / LPS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents LabelR1 As System.Windows.Forms.Label
    Friend WithEvents LabelRT1 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents LabelR2 As System.Windows.Forms.Label
    Friend WithEvents LabelRT2 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents LabelR3 As System.Windows.Forms.Label
    Friend WithEvents LabelRT3 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents LabelR4 As System.Windows.Forms.Label
    Friend WithEvents LabelRT4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LabelRA1 As System.Windows.Forms.Label
    Friend WithEvents LabelRA2 As System.Windows.Forms.Label
    Friend WithEvents LabelRA3 As System.Windows.Forms.Label
    Friend WithEvents LabelRA4 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LabelRU1 As System.Windows.Forms.Label
    Friend WithEvents LabelRU2 As System.Windows.Forms.Label
    Friend WithEvents LabelRU3 As System.Windows.Forms.Label
    Friend WithEvents LabelRU4 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LabelRB1 As System.Windows.Forms.Label
    Friend WithEvents LabelRB2 As System.Windows.Forms.Label
    Friend WithEvents LabelRB3 As System.Windows.Forms.Label
    Friend WithEvents LabelRB4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LabelRV1 As System.Windows.Forms.Label
    Friend WithEvents LabelRV2 As System.Windows.Forms.Label
    Friend WithEvents LabelRV3 As System.Windows.Forms.Label
    Friend WithEvents LabelRV4 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LabelRC1 As System.Windows.Forms.Label
    Friend WithEvents LabelRC2 As System.Windows.Forms.Label
    Friend WithEvents LabelRC3 As System.Windows.Forms.Label
    Friend WithEvents LabelRC4 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LabelRM1 As System.Windows.Forms.Label
    Friend WithEvents LabelRM2 As System.Windows.Forms.Label
    Friend WithEvents LabelRM3 As System.Windows.Forms.Label
    Friend WithEvents LabelRM4 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LabelRW1 As System.Windows.Forms.Label
    Friend WithEvents LabelRW2 As System.Windows.Forms.Label
    Friend WithEvents LabelRW3 As System.Windows.Forms.Label
    Friend WithEvents LabelRW4 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LabelRZ1 As System.Windows.Forms.Label
    Friend WithEvents LabelRZ2 As System.Windows.Forms.Label
    Friend WithEvents LabelRZ3 As System.Windows.Forms.Label
    Friend WithEvents LabelRZ4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
