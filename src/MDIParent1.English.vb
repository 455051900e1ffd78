' Switches the wizard's four screens, Form1 to Form4, to English when the English menu item is
' clicked, working on each form's default instance. The click handler first sets Module1.Language
' to False, then asks ChoicesKeptByPosition for the index each position-kept list has chosen,
' before any list is cleared. It then rewrites Form1's captions and rebuilds its lists, restoring
' four of them by caption inside the handler, and does the same for Form2's captions and lists.
' Only after both forms hold their new items does it put the saved indices back. Form3 and Form4
' have only captions changed, so their order relative to the restore step does not matter.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The lists that both language items relabel and that keep their choice by position, as both
    ''' languages list their items in the same order: Form1's ComboBox4 to ComboBox10 but for
    ''' ComboBox9, and all of Form2's; each with the position chosen in it, read as Form2 reads it.
    ''' </summary>
    Private Function ChoicesKeptByPosition() As Dictionary(Of ComboBox, Integer)
        ' FindStringExact returns the index of the first item whose whole text equals the list's
        ' current text, or -1 when none does; a -1 later assigned to SelectedIndex leaves the list
        ' with no selection. Each list appears once, as ToDictionary would throw on a repeated
        ' key. Form1's ComboBox4 and Form2's ComboBox4 are different controls, so both can be
        ' keys. Example: if Form1.ComboBox5 shows its third item, the entry holds 2.
        Return New ComboBox() {Form1.ComboBox4, Form1.ComboBox5, Form1.ComboBox6, Form1.ComboBox7, Form1.ComboBox8,
            Form1.ComboBox10, Form2.ComboBox1, Form2.ComboBox2, Form2.ComboBox3, Form2.ComboBox4, Form2.ComboBox5,
            Form2.ComboBox6, Form2.ComboBox7, Form2.ComboBox8, Form2.ComboBox9, Form2.ComboBox10, Form2.ComboBox11,
            Form2.ComboBox12, Form2.ComboBox13, Form2.ComboBox14, Form2.ComboBox15, Form2.ComboBox16, Form2.ComboBox19,
            Form2.ComboBox20, Form2.ComboBox21, Form2.ComboBox22}.ToDictionary(Function(list) list, Function(list) list.FindStringExact(list.Text))
    End Function

    ''' <summary>
    ''' Switches all four wizard screens to English in one pass: buttons, labels and group captions
    ''' get English text and each selection list is rebuilt with English items. Form1's ComboBox1
    ''' to ComboBox3 and ComboBox9 carry the earlier choice over by caption; every other list keeps
    ''' its choice by position, as both languages list its items in the same order.
    ''' </summary>
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        '*********English
        Dim s As String
        ' Set first, before any caption changes, so the flag already says English while the
        ' screens are rebuilt.
        Module1.Language = False
        ' The lists that keep their choice by position, read before they are cleared and set
        ' again once both forms are rebuilt.
        Dim Chosen As Dictionary(Of ComboBox, Integer) = ChoicesKeptByPosition()
        ' Form1, and Form2 to Form4 below, are reached by type name, so these blocks change each
        ' form's default instance.
        With Form1
            ' The four step captions are the same on every form, so the navigation buttons read
            ' alike on each screen.
            .Button1.Text = "Step 1: Building parameters"
            .Button2.Text = "Step 2: Connected services"
            .Button3.Text = "Step 3: Results / LPS"
            .Button4.Text = "Step 4: Relative quantities"
            ' Numbered section headings, here and in Label11, group the building inputs into
            ' general and geometrical properties.
            .Label1.Text = "1. Building general properties"
            .Label2.Text = "Type of structure"
            .Label3.Text = "Service to the public"
            .Label4.Text = "Cultural heritage"
            .Label5.Text = "Thunderstorm days per year"
            .Label6.Text = "Structure location"
            .Label7.Text = "Structure environment"
            .Label8.Text = "Floor surface type inside building"
            .Label9.Text = "Level of panic"
            .Label10.Text = "Risk of fire or explosion of structure"
            .Label11.Text = "2. Building geometrical properties"
            .Label12.Text = "Caution: If the structure is separated from the rest of the building by fire proof walls, and is vertical, then input below only the structure dimensions"
            ' Units are part of the caption text, so the fields beside these labels are read in
            ' metres and square metres.
            .Label13.Text = "Collection area (m2)"
            .Label14.Text = "External collection area (m2)"
            .Label17.Text = "Height (m)"
            .Label18.Text = "Length (m)"
            .Label19.Text = "Width (m)"
            .Label20.Text = "Length2 (m)"
            .Label21.Text = "Width2 (m)"
            .Label22.Text = "Length3 (m)"
            .Label23.Text = "Width3 (m)"
            .Label24.Text = "Protrusion existance"
            .Label25.Text = "Protrusion height (m)"

            ' Hint text that sits beside the thunderstorm-days input.
            .Label26.Text = "See maps below and write days on the left"
            .Label27.Text = "Hours per year for which persons are present at the structure"
            .Label28.Text = "Please enter hours manually"
            .Label29.Text = "Metallic construction"
            .Label30.Text = "Is the structure constructed from continuous metal shield"
            .Label31.Text = "Please enter the distance (m) between structural steel columns"
            .CheckBox1.Text = "Show explanations"
            ' Which of these four is checked decides the Label18 and Label19 captions in the
            ' checks just below.
            .RadioButton1.Text = "Rectangular shape"
            .RadioButton2.Text = "Cylindrical shape"
            .RadioButton3.Text = "Shape L"
            .RadioButton4.Text = "Shape Π"
            ' These checks run after the default Length/Width captions are set above, so they
            ' override them; with the rectangular shape both labels keep those defaults. Example:
            ' with the cylindrical shape checked, Label19 reads "Diameter (m)" and Label18 stays
            ' "Length (m)".
            If .RadioButton2.Checked Then
                .Label19.Text = "Diameter (m)"          'change Label19
            End If
            ' The L and Π shapes relabel both fields as the first leg, Length1 and Width1,
            ' alongside the Length2/Width2 and Length3/Width3 captions set above.
            If .RadioButton3.Checked Then
                .Label19.Text = "Length1 (m)"
                .Label18.Text = "Width1 (m)"
            End If
            If .RadioButton4.Checked Then
                .Label19.Text = "Length1 (m)"
                .Label18.Text = "Width1 (m)"
            End If


            '*************FIX COMBOBOXES
            '*****Cultural heritage (ComboBox1)
            s = .ComboBox1.Text
            ' The text was saved in s just before this, as clearing the items drops the current
            ' selection; the saved caption is matched below instead of a position.
            .ComboBox1.Items.Clear()
            .ComboBox1.Items.Add("No heritage value")
            .ComboBox1.Items.Add("Irreplaceable value")
            ' Each case names the Greek entry and the English one, so an already English text keeps
            ' its choice too. An empty text matches no case, and no choice is restored.
            Select Case s
                Case "Καμία", "No heritage value"
                    .ComboBox1.Text = "No heritage value"
                Case "Αναντικατάστατη", "Irreplaceable value"
                    .ComboBox1.Text = "Irreplaceable value"
            End Select
            '************************************************************

            '****Structure location (ComboBox2)
            s = .ComboBox2.Text
            ' Same save, clear, add, restore-by-caption steps as ComboBox1.
            .ComboBox2.Items.Clear()
            .ComboBox2.Items.Add("Surrounded by higher objects or trees")
            .ComboBox2.Items.Add("Surrounded by objects or trees of the same height or smaller")
            ' The "3*H" text is shown as written.
            .ComboBox2.Items.Add("Isolated, no other objects or trees in a distance of 3*H")
            .ComboBox2.Items.Add("Isolated on a hilltop or a knoll")
            ' Each location text, Greek or English, maps to the English item at the same place in
            ' the list. Any other text restores nothing.
            Select Case s
                Case "Περιτριγυρισμένο από υψηλότερα αντικείμενα ή δέντρα", "Surrounded by higher objects or trees"
                    .ComboBox2.Text = "Surrounded by higher objects or trees"
                Case "Περιτριγυρισμένο από ίσου ή μικρότερου ύψους αντικείμενα ή δέντρα", "Surrounded by objects or trees of the same height or smaller"
                    .ComboBox2.Text = "Surrounded by objects or trees of the same height or smaller"
                Case "Απομονωμένο, χωρίς ύπαρξη αντικειμένων σε απόσταση 3*H", "Isolated, no other objects or trees in a distance of 3*H"
                    .ComboBox2.Text = "Isolated, no other objects or trees in a distance of 3*H"
                Case "Απομονωμένο πάνω σε ύψωμα", "Isolated on a hilltop or a knoll"
                    .ComboBox2.Text = "Isolated on a hilltop or a knoll"
            End Select
            '************************************************************

            '****Structure environment (ComboBox3)
            s = .ComboBox3.Text
            ' Four environment items are added, and each of the four texts below, Greek or English,
            ' maps to one of them.
            .ComboBox3.Items.Clear()
            .ComboBox3.Items.Add("Rural")
            .ComboBox3.Items.Add("Suburban")
            .ComboBox3.Items.Add("Urban")
            .ComboBox3.Items.Add("Urban with tall buildings (>20m tall)")

            ' Example: a saved text of "Ημιαστικό" falls in the second case and the list then
            ' shows "Suburban"; text already in English maps to itself.
            Select Case s
                Case "Απομονωμένο", "Rural"
                    .ComboBox3.Text = "Rural"
                Case "Ημιαστικό", "Suburban"
                    .ComboBox3.Text = "Suburban"
                Case "Αστικό", "Urban"
                    .ComboBox3.Text = "Urban"
                Case "Αστικό με ψηλά κτίρια (>20m ύψος)", "Urban with tall buildings (>20m tall)"
                    .ComboBox3.Text = "Urban with tall buildings (>20m tall)"
            End Select

            '****Floor surface type inside building (ComboBox4)
            .ComboBox4.Items.Clear()
            ' No caption match here: this list's position was taken in Chosen before the clear and
            ' is set back after Form2 is rebuilt, so the items must stay in the same order as in
            ' the other language. Example: a saved index of 2 selects "Gravel, moquette, carpets".
            .ComboBox4.Items.Add("Agricultural, concrete")
            .ComboBox4.Items.Add("Marble, ceramic")
            .ComboBox4.Items.Add("Gravel, moquette, carpets")
            .ComboBox4.Items.Add("Asphalt, linoleum, wood")

            '****Level of panic (ComboBox5)
            .ComboBox5.Items.Clear()
            ' Five items, indices 0 to 4, restored by position like ComboBox4.
            .ComboBox5.Items.Add("No special hazard")
            .ComboBox5.Items.Add("Low level of panic (<100persons)")
            .ComboBox5.Items.Add("Average level of panic (100-1000persons)")
            .ComboBox5.Items.Add("Difficulty of evacuation (hospitals)")
            .ComboBox5.Items.Add("High level of panic (>1000persons)")

            '****Risk of fire or explosion of structure (ComboBox6)
            .ComboBox6.Items.Clear()
            ' Seven items, indices 0 to 6; a saved index of 3 selects "High risk of fire".
            .ComboBox6.Items.Add("Explosive atmoshpere for long periods")
            .ComboBox6.Items.Add("Explosive atmoshpere occasionally")
            .ComboBox6.Items.Add("Explosive atmoshpere for short periods")
            .ComboBox6.Items.Add("High risk of fire")
            .ComboBox6.Items.Add("Ordinary risk of fire")
            .ComboBox6.Items.Add("Low risk of fire")
            .ComboBox6.Items.Add("No risk of fire")

            '****Metallic construction 'ComboBox7
            .ComboBox7.Items.Clear()
            ' Yes comes before No here, and a saved index of 0 selects "Yes".
            .ComboBox7.Items.Add("Yes")
            .ComboBox7.Items.Add("No")

            '****Hours per year for which persons are present at the structure 'ComboBox8
            .ComboBox8.Items.Clear()
            ' "Other" sits at index 6, after the six fixed hour counts, and is restored by
            ' position like the rest.
            .ComboBox8.Items.Add("24 hours (2 hours per month)")
            .ComboBox8.Items.Add("120 hours (10 hours per month)")
            .ComboBox8.Items.Add("730 hours (2 hours per day)")
            .ComboBox8.Items.Add("3650 hours (10 hours per day)")
            .ComboBox8.Items.Add("4380 hours (12 hours per day)")
            .ComboBox8.Items.Add("8760 hours (24 hours per day)")
            .ComboBox8.Items.Add("Other")

            '****Protrusion 'ComboBox9 and 'ComboBox10
            ' Greek lists Yes first and English No first, so ComboBox9 keeps its choice by meaning.
            s = .ComboBox9.Text
            ' Cleared after its text was saved in s, as for ComboBox1 to ComboBox3.
            .ComboBox9.Items.Clear()
            .ComboBox9.Items.Add("No")
            .ComboBox9.Items.Add("Yes")
            Select Case s
                Case "Όχι", "No"
                    .ComboBox9.Text = "No"
                Case "Ναι", "Yes"
                    .ComboBox9.Text = "Yes"
            End Select
            ' Unlike ComboBox9, this list is in Chosen, so its No-then-Yes order is what the saved
            ' index points into.
            .ComboBox10.Items.Clear()
            .ComboBox10.Items.Add("No")
            .ComboBox10.Items.Add("Yes")

        End With

        ' Form2's captions come first, then its lists, all cleared and refilled so that the saved
        ' indices fit the new items.
        With Form2
            .Button1.Text = "Step 1: Building parameters"
            .Button2.Text = "Step 2: Connected services"
            .Button3.Text = "Step 3: Results / LPS"
            .Button4.Text = "Step 4: Relative quantities"
            .Label1.Text = "Existance of services connected to the structure"
            .GroupBox1.Text = "Select service existance"
            ' The service check boxes carry the same four names as the tab pages set just below.
            .CheckBox1.Text = "Power supply"
            .CheckBox2.Text = "Telecommunication"
            .CheckBox3.Text = "Data1"
            .CheckBox4.Text = "Data2"

            ' No/Yes list restored by position from Chosen.
            .ComboBox1.Items.Clear()
            .ComboBox1.Items.Add("No")
            .ComboBox1.Items.Add("Yes")

            ' One tab page per service, in the same order as the check boxes above.
            .TabPage1.Text = "Power supply"
            .TabPage2.Text = "Telecommunication"
            .TabPage3.Text = "Data1"
            .TabPage4.Text = "Data2"
            ' Each service tab has an external and an internal line group; the numbering of the
            ' pairs does not follow tab order, as GroupBox6 is external and GroupBox5 internal.
            .GroupBox2.Text = "Adjacent structure characteristics"
            .GroupBox3.Text = "External line characteristics"
            .GroupBox4.Text = "Internal line characteristics"
            .GroupBox6.Text = "External line characteristics"
            .GroupBox5.Text = "Internal line characteristics"
            .GroupBox8.Text = "External line characteristics"
            .GroupBox7.Text = "Internal line characteristics"
            .GroupBox10.Text = "External line characteristics"
            .GroupBox11.Text = "Internal line characteristics"

            .Label2.Text = "Adjacent structure existance"
            .Label4.Text = "Location of adjacent structure"
            .Label9.Text = "Line installation"
            ' The length hint is repeated on each service tab, in Label17, Label23 and Label33.
            .Label10.Text = "Length (m). If service length is unknown L=1000m"
            .Label11.Text = "Power line type"
            .Label7.Text = "Line shielding"
            .Label8.Text = "Connection of shielding at entrance"
            ' Only the power supply tab carries the high-voltage shield note; the telecom and
            ' Data1 tabs have their own shield notes in Label39 and Label40.
            .Label38.Text = "It is assumed that the shield resistance of a buried High Voltage (HV) line is between 1 Ω/km and 5 Ω/km"
            .Label12.Text = "Type of internal wiring"
            .Label13.Text = "Equipment withstand voltage"
            ' The telecom tab states the no-adjacent-structure assumption, as does Label21 on the
            ' Data1 tab.
            .Label15.Text = "It is assumed that there is no adjucent structure"
            .Label16.Text = "Line installation"
            .Label17.Text = "Length (m). If service length is unknown L=1000m"
            .Label18.Text = "Line shielding"
            .Label19.Text = "Connection of shielding at entrance"
            .Label39.Text = "It is assumed that the shield resistance of the line is 5 Ω/km"
            .Label41.Text = "Type of internal wiring"

            .Label21.Text = "It is assumed that there is no adjucent structure"
            .Label22.Text = "Line installation"
            .Label23.Text = "Length (m). If service length is unknown L=1000m"
            .Label24.Text = "Line shielding"
            .Label25.Text = "Connection of shielding at entrance"
            .Label40.Text = "It is assumed that the shield resistance of the line is 5 Ω/km"
            .Label26.Text = "Type of internal wiring"

            ' The Data2 tab gets only its field captions here, with no assumption notes.
            .Label32.Text = "Line installation"
            .Label33.Text = "Length (m). If service length is unknown L=1000m"
            .Label34.Text = "Line shielding"
            .Label35.Text = "Connection of shielding at entrance"
            .Label36.Text = "Type of internal wiring"

            ' Each withstand-voltage choice leads with its value, so the caption starts with the
            ' voltage level before the description.
            .RadioButton1.Text = "1,5KV:  Devices connected to the electrical installation contain sensitive electronic circuits"
            .RadioButton2.Text = "2,5KV:  Devices and electrical appliances connected to the electrical installation mainly used for domestic applications, which do not contain electronic circuits"
            .RadioButton3.Text = "4KV:   Devices permanently connected to an electric installation such as motors, generators, water pumps and generally industrial type equipment"
            .RadioButton4.Text = "6KV:   Devices used in electrical installation such as switchboard equipment, fuses,cables, meters etc"

            ' Adjacent structure existence, No then Yes, restored by position.
            .ComboBox2.Items.Clear()
            .ComboBox2.Items.Add("No")
            .ComboBox2.Items.Add("Yes")

            ' The third item is the shorter "Isolated", unlike Form1's location list, and this
            ' list is restored by position rather than by caption.
            .ComboBox3.Items.Clear()
            .ComboBox3.Items.Add("Surrounded by higher objects or trees")
            .ComboBox3.Items.Add("Surrounded by objects or trees of the same height or smaller")
            .ComboBox3.Items.Add("Isolated")
            .ComboBox3.Items.Add("Isolated on a hilltop or a knoll")

            ' Power supply tab lists: ComboBox4 installation, ComboBox5 power line type, ComboBox6
            ' shielding, ComboBox7 shield bonding, ComboBox8 internal wiring.
            .ComboBox4.Items.Clear()
            .ComboBox4.Items.Add("Aerial")
            .ComboBox4.Items.Add("Buried")
            .ComboBox4.Items.Add("Buried cables running entrirely within a meshed earth termination")

            .ComboBox5.Items.Clear()
            .ComboBox5.Items.Add("Low Voltage")
            .ComboBox5.Items.Add("High Voltage with transformer HV/LV")

            .ComboBox6.Items.Clear()
            .ComboBox6.Items.Add("Line unshielded")
            .ComboBox6.Items.Add("Line shielded")
            .ComboBox6.Items.Add("Lightning protective cable or wiring in protective ducts, metallic conduit or tubes")

            .ComboBox7.Items.Clear()
            .ComboBox7.Items.Add("Shield not bonded to the same bonding bar as equipment")
            .ComboBox7.Items.Add("Shield bonded to the same bonding bar as equipment")

            .ComboBox8.Items.Clear()
            .ComboBox8.Items.Add("Unshielded cable")
            .ComboBox8.Items.Add("Unshielded cable, precaution to avoid large loops")
            .ComboBox8.Items.Add("Unshielded cable, precaution to avoid loops")
            .ComboBox8.Items.Add("Shielded cable")

            ' Telecommunication tab lists ComboBox9 to ComboBox12 use the same item sets as the
            ' power tab, with no power line type list.
            .ComboBox9.Items.Clear()
            .ComboBox9.Items.Add("Aerial")
            .ComboBox9.Items.Add("Buried")
            .ComboBox9.Items.Add("Buried cables running entrirely within a meshed earth termination")

            .ComboBox10.Items.Clear()
            .ComboBox10.Items.Add("Line unshielded")
            .ComboBox10.Items.Add("Line shielded")
            .ComboBox10.Items.Add("Lightning protective cable or wiring in protective ducts, metallic conduit or tubes")

            .ComboBox11.Items.Clear()
            .ComboBox11.Items.Add("Shield not bonded to the same bonding bar as equipment")
            .ComboBox11.Items.Add("Shield bonded to the same bonding bar as equipment")

            .ComboBox12.Items.Clear()
            .ComboBox12.Items.Add("Unshielded cable")
            .ComboBox12.Items.Add("Unshielded cable, precaution to avoid large loops")
            .ComboBox12.Items.Add("Unshielded cable, precaution to avoid loops")
            .ComboBox12.Items.Add("Shielded cable")

            ' Data1 tab lists ComboBox13 to ComboBox16, same item sets and order.
            .ComboBox13.Items.Clear()
            .ComboBox13.Items.Add("Aerial")
            .ComboBox13.Items.Add("Buried")
            .ComboBox13.Items.Add("Buried cables running entrirely within a meshed earth termination")

            .ComboBox14.Items.Clear()
            .ComboBox14.Items.Add("Line unshielded")
            .ComboBox14.Items.Add("Line shielded")
            .ComboBox14.Items.Add("Lightning protective cable or wiring in protective ducts, metallic conduit or tubes")

            .ComboBox15.Items.Clear()
            .ComboBox15.Items.Add("Shield not bonded to the same bonding bar as equipment")
            .ComboBox15.Items.Add("Shield bonded to the same bonding bar as equipment")

            .ComboBox16.Items.Clear()
            .ComboBox16.Items.Add("Unshielded cable")
            .ComboBox16.Items.Add("Unshielded cable, precaution to avoid large loops")
            .ComboBox16.Items.Add("Unshielded cable, precaution to avoid loops")
            .ComboBox16.Items.Add("Shielded cable")


            ' Data2 tab lists ComboBox19 to ComboBox22; ComboBox17 and ComboBox18 are neither
            ' rebuilt here nor in ChoicesKeptByPosition.
            .ComboBox19.Items.Clear()
            .ComboBox19.Items.Add("Aerial")
            .ComboBox19.Items.Add("Buried")
            .ComboBox19.Items.Add("Buried cables running entrirely within a meshed earth termination")

            .ComboBox20.Items.Clear()
            .ComboBox20.Items.Add("Line unshielded")
            .ComboBox20.Items.Add("Line shielded")
            .ComboBox20.Items.Add("Lightning protective cable or wiring in protective ducts, metallic conduit or tubes")

            .ComboBox21.Items.Clear()
            .ComboBox21.Items.Add("Shield not bonded to the same bonding bar as equipment")
            .ComboBox21.Items.Add("Shield bonded to the same bonding bar as equipment")

            .ComboBox22.Items.Clear()
            .ComboBox22.Items.Add("Unshielded cable")
            .ComboBox22.Items.Add("Unshielded cable, precaution to avoid large loops")
            .ComboBox22.Items.Add("Unshielded cable, precaution to avoid loops")
            .ComboBox22.Items.Add("Shielded cable")
        End With

        ' Runs only after both forms are rebuilt, since an index means nothing until the new items
        ' exist. Setting an index at or past the new item count throws
        ' ArgumentOutOfRangeException, so each English list needs at least as many items as the
        ' saved index requires; -1 clears the selection. Example: Form2.ComboBox4 saved at 1 now
        ' selects "Buried".
        For Each choice As KeyValuePair(Of ComboBox, Integer) In Chosen
            choice.Key.SelectedIndex = choice.Value
        Next

        ' Form3 has no lists changed here, only captions, so nothing of it is saved or restored.
        With Form3
            .Button1.Text = "Step 1: Building parameters"
            .Button2.Text = "Step 2: Connected services"
            .Button3.Text = "Step 3: Results / LPS"
            .Button4.Text = "Step 4: Relative quantities"
            ' Button5 on Form3 is labelled Refresh, which the instruction in Label7 and the hint
            ' in Label13 tell the user to press.
            .Button5.Text = "Refresh"

            .Label1.Text = "Lightning Protection Methods"
            .Label2.Text = "1. to reduce the probability that a flash to a structure will cause physical damage"
            .Label3.Text = "2. to reduce the probability that a flash to a structure will cause failures of internal systems"
            .Label4.Text = "3. to reduce the probability that a flash to a structure will cause shock to living beings due to dangerous touch voltages and step voltages"
            .Label5.Text = "4. to reduce the probability that a flash to  an entering line will cause shock to living beings due to dangerous touch voltages"
            .Label6.Text = "5. Provisions taken to reduce the consequence of fire"
            ' The instruction ties the colour of the R cells to the R limit; only the text is set
            ' here.
            .Label7.Text = "If cells 'R' are red (higher value than R limit) then update measures for lightning protection methods from the left column and press 'Refresh'"
            .Label13.Text = "Click refresh to show the risk components"
            ' Loss-type captions L1 to L4 go to Label211 down to Label208, in reverse order of the
            ' label numbers.
            .Label211.Text = "L1: Loss of human life"
            .Label210.Text = "L2: Loss of service to the public"
            .Label209.Text = "L3: Loss of cultural heritage"
            .Label208.Text = "L4: Economic loss"

            .GroupBox1.Text = "Lightning Protection System (LPS)"
            .GroupBox2.Text = "Surge Protective Device (SPD)"
            .GroupBox7.Text = "Risks"
            .GroupBox6.Text = "Risk components"
            .RadioButton1.Text = "No LPS System"
            .RadioButton2.Text = "class of LPS  : IV"
            .RadioButton3.Text = "class of LPS  : III"
            .RadioButton4.Text = "class of LPS  : II"
            .RadioButton5.Text = "class of LPS  : I"
            .RadioButton6.Text = "class of LPS  : I and additionally  having a continuous metal or reinforced concrete framework acting as a natural down conductor system"
            .RadioButton7.Text = "class of LPS  : I and additionally  having a metal roof with a complete protection against lightning strikes and a continuous metal or reinforced concrete framework acting as a natural down conductor system"

            .RadioButton8.Text = "No coordinated SPD system "
            .RadioButton9.Text = "SPD system designed for LPL :  III- IV (LPL :  Lightning Protection Level)"
            .RadioButton10.Text = "SPD system designed for LPL :  II"
            .RadioButton11.Text = "SPD system designed for LPL :  I"
            .RadioButton12.Text = "SPD system designed for LPL :  I and are  used SPDs with better characteristics (higher nominal current, Lower protective level Up etc)"

            ' CheckBox1 to CheckBox6 are the touch and step voltage measures; as check boxes, more
            ' than one can be ticked.
            .CheckBox1.Text = "No protection measures"
            .CheckBox2.Text = "Warning notices (near the LPS conductor)"
            .CheckBox3.Text = "Electrical Insulation (e.g. at least 3mm cross-linked polyethylene) of exposed parts (e.g. down conductors)"
            .CheckBox4.Text = "Effective soil equipotentialization"
            .CheckBox5.Text = "Physical restrictions (e.g. around down conductors)"
            .CheckBox6.Text = "Building framework used as a down conductor system"

            ' RadioButton13 to RadioButton15 are the measures for lines entering the structure,
            ' one of which is chosen.
            .RadioButton13.Text = "No protection measures"
            .RadioButton14.Text = "Electrical insulation (the external wiring system with the internal wiring system e.g with transformer)"
            .RadioButton15.Text = "Physical restrictions"

            .Label8.Text = "It is assumed that there are no warning notices near the entering lines"
            ' RadioButton16 to RadioButton18 are the fire provisions; the third carries its own
            ' conditions in the caption text.
            .RadioButton16.Text = "No provisions"
            .RadioButton17.Text = "One of the following provisions: extinguishers, fixed manually operated extinguishing installations, automatic alarm installations, hydrantants, fire compartments, escape routes"
            .RadioButton18.Text = "One of the following provisions: fixed manually operated extinguishing installations, automatic alarm installations (Only if protected against overvoltages and other damages and if firemen can arrive in less than 10min)"
            ' Note text tied to the explosion choice; only its English wording is set here.
            .Label14.Text = "Risk of explosion was selected. rp=1"

            ' Column headers state that both the calculated and the tolerable values are shown
            ' scaled by 10E-6.
            .Label255.Text = "Calculated R x 10E-6"
            .Label9.Text = "Tolerable Rt x 10E-6"

        End With

        ' Form4, like Form3, gets captions only, with no lists to rebuild or restore.
        With Form4
            .Button1.Text = "Step 1: Building parameters"
            .Button2.Text = "Step 2: Connected services"
            .Button3.Text = "Step 3: Results / LPS"
            .Button4.Text = "Step 4: Relative quantities"
            ' Form4's Button5 caption differs from Form3's Refresh.
            .Button5.Text = "Click here to update"

            .Label2.Text = "Structure valid factors"
            .Label29.Text = "Service valid factors"
            .Label113.Text = "Typical relative mean values of loss"
            .Label147.Text = "Structure relevant quantities"
            .Label182.Text = "Service relevant quantities"
            .Label203.Text = "Amount of loss"
            .Label213.Text = "Risk components"
            ' Column captions for the power line and the telecommunication line values.
            .Label31.Text = "Power line"
            .Label32.Text = "T/C line"
        End With
    End Sub

End Class
