''' <summary>
''' Step 1: the building's own inputs. The form only holds them; StoreInputs copies them into
''' Module1 when Form3's Refresh asks for them. Callers use the default instance, and the form
''' stays alive between steps, because saving reads its controls.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Fills the two lists. Opening a file sets the list boxes only after Show, so they can be
    ''' filled here; every other control is set by the file before Show and is left alone.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        ' ListBox1 keeps the table's row order, so its index is the StructureL row. Rows that
        ' LoadStructure does not fill have no name and are left out.
        For I = 0 To UBound(StructureL)
            If StructureL(I).Name IsNot Nothing Then ListBox1.Items.Add(StructureL(I).Name)
        Next I
        ' No service, then the services of Table C.8. The texts are the same in both languages,
        ' as the file stores the choice as text.
        ListBox2.Items.Add("No service to the public")
        ListBox2.Items.Add("Gas, water, power supply")
        ListBox2.Items.Add("TV, telecommunication lines")
    End Sub

    ''' <summary>
    ''' Renames the two first dimension boxes for the chosen shape in the current language, as
    ''' the language menus do, and enables only the boxes that shape reads. Disabled boxes keep
    ''' their text, because it is saved.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        ' Module1.Language is True for Greek. The rectangle's captions are the base case.
        If Module1.Language Then
            Label18.Text = "Μήκος (m)"
            Label19.Text = "Πλάτος (m)"
            If RadioButton2.Checked Then Label19.Text = "Διάμετρος (m)"
            If RadioButton3.Checked Or RadioButton4.Checked Then
                Label19.Text = "Μήκος1 (m)"
                Label18.Text = "Πλάτος1 (m)"
            End If
        Else
            Label18.Text = "Length (m)"
            Label19.Text = "Width (m)"
            If RadioButton2.Checked Then Label19.Text = "Diameter (m)"
            If RadioButton3.Checked Or RadioButton4.Checked Then
                Label19.Text = "Length1 (m)"
                Label18.Text = "Width1 (m)"
            End If
        End If
        ' A cylinder reads only its diameter, in the Label19 box. L adds Length2 and Width2, and
        ' Π adds Length3 and Width3 as well.
        TextBox3.Enabled = Not RadioButton2.Checked
        TextBox5.Enabled = RadioButton3.Checked Or RadioButton4.Checked
        TextBox6.Enabled = RadioButton3.Checked Or RadioButton4.Checked
        TextBox7.Enabled = RadioButton4.Checked
        TextBox8.Enabled = RadioButton4.Checked
    End Sub

    ''' <summary>
    ''' The last hours item, "Other" ("Άλλο" in Greek), is the only one that reads the hours typed
    ''' into TextBox10, so the box and its caption are enabled only while it is chosen.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        Label28.Enabled = (ComboBox8.SelectedIndex = 6)
        TextBox10.Enabled = (ComboBox8.SelectedIndex = 6)
    End Sub

    ''' <summary>
    ''' The explanations are the caution about part-buildings and the hint beside the
    ''' thunderstorm days.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Label12.Visible = CheckBox1.Checked
        Label26.Visible = CheckBox1.Checked
    End Sub

    ' The step buttons only show the other steps. Form1 is not closed, since saving reads it.
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ShowStep(Form2, Me.MdiParent)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ShowStep(Form3, Me.MdiParent)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ShowStep(Form4, Me.MdiParent)
    End Sub

    ''' <summary>
    ''' Writes every Module1 input of this step from the controls as they stand. Form3's Refresh
    ''' calls it first, then Form2.StoreInputs, before the calculation. The factor values are
    ''' those of the report's annex tables, in list order, which is the same in both languages
    ''' (only ComboBox9 differs, so it is read by text). A list with no choice gives 0, and a
    ''' box is read with Val, so an empty or non-numeric box gives 0.
    ''' </summary>
    Public Sub StoreInputs()
        Dim I As Integer, Hp, Ce As Double
        Dim Row As TypeStructureL

        Td = Val(TextBox1.Text)
        ' Table A.1
        StructureBuilding.Cd = Pick(ComboBox2, 0.25, 0.5, 1, 2)
        ' Table A.4. The one environment choice applies to every incoming line.
        Ce = Pick(ComboBox3, 1, 0.5, 0.1, 0.01)
        For I = 0 To 3
            ServiceStructure(I).Ce = Ce
        Next I
        ' Tables C.3, C.5 and C.6. The three explosive items are the C.5 zone rows 0/20, 1/21
        ' and 2/22, by position.
        Loss.rt = Pick(ComboBox4, 0.01, 0.001, 0.0001, 0.00001)
        Loss.rf = Pick(ComboBox6, 1, 0.1, 0.001, 0.1, 0.01, 0.001, 0)
        Loss.hz = Pick(ComboBox5, 1, 2, 5, 5, 10)
        ' Each item starts with its hours per year; "Other" takes the typed hours.
        If ComboBox8.SelectedIndex = 6 Then
            Loss.HoursPeople = Val(TextBox10.Text)
        Else
            Loss.HoursPeople = Pick(ComboBox8, 24, 120, 730, 3650, 4380, 8760)
        End If

        ' The building type's row of the Annex 2 table gives the L1 and L4 values.
        If ListBox1.SelectedIndex >= 0 Then Row = StructureL(ListBox1.SelectedIndex)
        StructureBuilding.StructureType = ListBox1.Text
        Loss.Lt(1) = Row.iLt1
        Loss.Lf(1) = Row.iLf1
        Loss.Lo(1) = Row.iLo1
        Loss.Lt(4) = Row.iLt4
        Loss.Lf(4) = Row.iLf4
        Loss.Lo(4) = Row.iLo4
        ' Table C.8 for the service to the public, Table C.10 (museums and galleries) for an
        ' irreplaceable heritage; none gives 0. No risk reads Lt(2), Lt(3) or Lo(3).
        Loss.Lt(2) = 0
        Loss.Lf(2) = Pick(ListBox2, 0, 0.1, 0.01)
        Loss.Lo(2) = Pick(ListBox2, 0, 0.01, 0.001)
        Loss.Lt(3) = 0
        Loss.Lf(3) = Pick(ComboBox1, 0, 0.1)
        Loss.Lo(3) = 0

        ' Geometry. A protrusion counts only when the protrusion list says Yes.
        If ComboBox9.Text = "Yes" Or ComboBox9.Text = "Ναι" Then Hp = Val(TextBox9.Text)
        With StructureBuilding
            .Height = Val(TextBox2.Text)
            .HeightP = Hp
            .Length2 = 0
            .Width2 = 0
            .Length3 = 0
            .Width3 = 0
            If RadioButton2.Checked Then
                ' A cylinder's diameter is in the Label19 box; no AM function exists for it, so
                ' it is taken as a D x D box.
                .Length = Val(TextBox4.Text)
                .Width = .Length
                .AD = CollectionAreaCyl(.Length, .Height, Hp)
                .AM = CollectionAreaAM(.Length, .Width)
            ElseIf RadioButton3.Checked Or RadioButton4.Checked Then
                ' For L and Π the Label19 box holds the first length and the Label18 box the
                ' first width.
                .Length = Val(TextBox4.Text)
                .Width = Val(TextBox3.Text)
                .Length2 = Val(TextBox5.Text)
                .Width2 = Val(TextBox6.Text)
                If RadioButton3.Checked Then
                    .AD = CollectionAreaL(.Length, .Width, .Length2, .Width2, .Height, Hp)
                    .AM = CollectionAreaAML(.Length, .Width, .Length2, .Width2)
                Else
                    .Length3 = Val(TextBox7.Text)
                    .Width3 = Val(TextBox8.Text)
                    .AD = CollectionAreaPi(.Length, .Width, .Length2, .Width2, .Length3, .Width3, .Height, Hp)
                    .AM = CollectionAreaAMPi(.Length, .Width, .Length2, .Width2, .Length3, .Width3)
                End If
            Else
                ' Rectangular, the base case.
                .Length = Val(TextBox3.Text)
                .Width = Val(TextBox4.Text)
                .AD = CollectionArea(.Length, .Width, .Height, Hp)
                .AM = CollectionAreaAM(.Length, .Width)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns the value at the list's chosen index, or 0 when nothing is chosen.
    ''' </summary>
    Private Function Pick(ByVal List As ListControl, ByVal ParamArray Values() As Double) As Double
        If List.SelectedIndex < 0 Then Return 0
        Return Values(List.SelectedIndex)
    End Function

End Class
