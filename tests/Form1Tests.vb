Public Class Form1Tests

    ' The program's own Form1: the default instance, shown as opening a file shows it.
    Private Shared Function Step1() As Form1
        Dim f = WindowsApplication1.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub LoadListsTheBuildingTypesInTableOrder()
        Ui.Run(Sub()
                   ' A fresh instance, as after the window was closed.
                   WindowsApplication1.My.MyProject.Forms.Form1 = Nothing
                   Dim f = Step1()
                   Assert.Equal(41, f.ListBox1.Items.Count)
                   Assert.Equal("Fuel station (risk of explosion)", f.ListBox1.Items(0))
                   Assert.Equal("Industrial building", f.ListBox1.Items(24))
                   Assert.Equal("Animals farm", f.ListBox1.Items(40))
                   ' Load chooses nothing: the file sets the choices.
                   Assert.Equal(-1, f.ListBox1.SelectedIndex)
                   Assert.Equal(-1, f.ComboBox2.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachShapeGivesItsOwnCollectionArea()
        Ui.Run(Sub()
                   Dim f = Step1()
                   f.ComboBox9.SelectedItem = "No"
                   ' Rectangle 20 x 10, H = 5: footprint + 3H band + circle of radius 3H (A.2);
                   ' AM is the 500 m band (A.7).
                   f.RadioButton1.Checked = True
                   f.TextBox2.Text = "5" : f.TextBox3.Text = "20" : f.TextBox4.Text = "10"
                   f.StoreInputs()
                   Assert.Equal(20 * 10 + 2 * 15 * (20 + 10) + Math.PI * 15 ^ 2, StructureBuilding.AD, 6)
                   Assert.Equal(1000 * (20 + 10) + Math.PI * 500 ^ 2, StructureBuilding.AM, 6)
                   ' Cylinder D = 10 (Label19's box), H = 5: one circle of radius D/2 + 3H.
                   f.RadioButton2.Checked = True
                   f.StoreInputs()
                   Assert.Equal(Math.PI * (5 + 15) ^ 2, StructureBuilding.AD, 6)
                   ' L: Length1 30 (Label19's box) x Width1 10, arm Length2 25 x Width2 10, H = 2,
                   ' r = 6. Footprint 300 + 15*10, perimeter 2*(30+25), five outer corners each a
                   ' quarter circle, and the inner corner's r x r square counted once only.
                   f.RadioButton3.Checked = True
                   f.TextBox2.Text = "2" : f.TextBox3.Text = "10" : f.TextBox4.Text = "30"
                   f.TextBox5.Text = "25" : f.TextBox6.Text = "10"
                   f.StoreInputs()
                   Assert.Equal(450 + 110 * 6 + 5 * Math.PI * 6 ^ 2 / 4 - 6 ^ 2, StructureBuilding.AD, 6)
                   ' Π: legs 20 long, 8 wide, crossbar 30 x 8, H = 5. The 14 m gap between the legs
                   ' is under 2*3H, so the band fills it: the area is that of the 30 x 20 box.
                   f.RadioButton4.Checked = True
                   f.TextBox2.Text = "5" : f.TextBox3.Text = "8" : f.TextBox4.Text = "20"
                   f.TextBox5.Text = "30" : f.TextBox6.Text = "8" : f.TextBox7.Text = "20" : f.TextBox8.Text = "8"
                   f.StoreInputs()
                   Assert.Equal(30 * 20 + 2 * 15 * (30 + 20) + Math.PI * 15 ^ 2, StructureBuilding.AD, 6)
               End Sub)
    End Sub

    <Fact>
    Public Sub DimensionsAreReadWithVal()
        Ui.Run(Sub()
                   Dim f = Step1()
                   f.ComboBox9.SelectedItem = "No"
                   f.RadioButton1.Checked = True
                   f.TextBox2.Text = "5 m" : f.TextBox3.Text = "" : f.TextBox4.Text = "ten"
                   f.StoreInputs()
                   Assert.Equal(5.0, StructureBuilding.Height)
                   Assert.Equal(0.0, StructureBuilding.Length)
                   Assert.Equal(0.0, StructureBuilding.Width)
                   ' Only the corner circle of radius 3H is left.
                   Assert.Equal(Math.PI * 15 ^ 2, StructureBuilding.AD, 6)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProtrusionCountsOnlyWhenYes()
        Ui.Run(Sub()
                   Dim f = Step1()
                   f.RadioButton1.Checked = True
                   f.TextBox2.Text = "5" : f.TextBox3.Text = "20" : f.TextBox4.Text = "10" : f.TextBox9.Text = "40"
                   f.ComboBox9.SelectedItem = "No"
                   f.StoreInputs()
                   Assert.Equal(0.0, StructureBuilding.HeightP)
                   f.ComboBox9.SelectedItem = "Yes"
                   f.StoreInputs()
                   ' The circle of radius 3Hp = 120 m is larger than the box's area.
                   Assert.Equal(Math.PI * 120 ^ 2, StructureBuilding.AD, 6)
               End Sub)
    End Sub

    <Fact>
    Public Sub ShapeRenamesTheFirstDimensionsInTheCurrentLanguage()
        Ui.Run(Sub()
                   Dim f = Step1()
                   f.RadioButton1.Checked = True
                   Module1.Language = True
                   Try
                       f.RadioButton3.Checked = True
                       Assert.Equal("Πλάτος1 (m)", f.Label18.Text)
                       Assert.Equal("Μήκος1 (m)", f.Label19.Text)
                       Assert.False(f.TextBox7.Enabled)
                       f.RadioButton2.Checked = True
                       Assert.Equal("Μήκος (m)", f.Label18.Text)
                       Assert.Equal("Διάμετρος (m)", f.Label19.Text)
                       Assert.False(f.TextBox3.Enabled)
                   Finally
                       Module1.Language = False
                   End Try
                   f.RadioButton4.Checked = True
                   Assert.Equal("Width1 (m)", f.Label18.Text)
                   Assert.Equal("Length1 (m)", f.Label19.Text)
                   f.RadioButton1.Checked = True
                   Assert.Equal("Length (m)", f.Label18.Text)
                   Assert.Equal("Width (m)", f.Label19.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BuildingTypePicksItsLossRow()
        Ui.Run(Sub()
                   Dim f = Step1()
                   ' Set by text after Show, as opening a file does. Values from Annex 2.
                   f.ListBox1.Text = "Livestock housing"
                   f.StoreInputs()
                   Assert.Equal("Livestock housing", StructureBuilding.StructureType)
                   Assert.Equal({0.01, 0.1, 0.0}, {Loss.Lt(1), Loss.Lf(1), Loss.Lo(1)})
                   Assert.Equal({0.01, 0.5, 0.0001}, {Loss.Lt(4), Loss.Lf(4), Loss.Lo(4)})
                   f.ListBox1.Text = "Tank with explosive content"
                   f.StoreInputs()
                   Assert.Equal({0.01, 0.1, 0.01}, {Loss.Lt(1), Loss.Lf(1), Loss.Lo(1)})
                   Assert.Equal({0.0, 1.0, 0.1}, {Loss.Lt(4), Loss.Lf(4), Loss.Lo(4)})
               End Sub)
    End Sub

    <Fact>
    Public Sub ListsGiveTheirAnnexFactors()
        Ui.Run(Sub()
                   Dim f = Step1()
                   f.TextBox1.Text = "40"
                   f.ComboBox2.SelectedItem = "Isolated on a hilltop or a knoll"
                   f.ComboBox3.SelectedItem = "Urban"
                   f.ComboBox4.SelectedItem = "Gravel, moquette, carpets"
                   f.ComboBox5.SelectedItem = "Difficulty of evacuation (hospitals)"
                   f.ComboBox6.SelectedItem = "Explosive atmoshpere occasionally"
                   f.ComboBox8.SelectedItem = "730 hours (2 hours per day)"
                   f.TextBox10.Text = "1000"
                   f.StoreInputs()
                   Assert.Equal(40.0F, Td)
                   Assert.Equal(2.0, StructureBuilding.Cd)
                   Assert.Equal({0.1, 0.1, 0.1, 0.1}, ServiceStructure.Select(Function(s) s.Ce))
                   Assert.Equal({0.0001, 5.0, 0.1}, {Loss.rt, Loss.hz, Loss.rf})
                   Assert.Equal(730.0, Loss.HoursPeople)
                   Assert.False(f.TextBox10.Enabled)
                   ' "Other" takes the typed hours.
                   f.ComboBox8.SelectedItem = "Other"
                   f.StoreInputs()
                   Assert.True(f.TextBox10.Enabled)
                   Assert.Equal(1000.0, Loss.HoursPeople)
                   ' A list with no choice gives 0.
                   f.ComboBox2.SelectedIndex = -1
                   f.StoreInputs()
                   Assert.Equal(0.0, StructureBuilding.Cd)
               End Sub)
    End Sub

End Class
