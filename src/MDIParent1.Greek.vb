' Switches the user-facing text of the four step forms to Greek in one pass, driven by a menu
' click. The Module1.Language flag is set first. Then ChoicesKeptByPosition takes the selected
' indexes before any list is emptied. Form1 and Form2 have their lists cleared and refilled, with
' four Form1 lists re-selected at once by caption. The stored indexes are put back only after both
' forms are rebuilt. Form3 and Form4 have no lists touched here, so they only get new captions and
' can be relabelled after the restore step.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Relabels all four step forms in Greek. Captions and list items change, and radio-button and
    ''' check-box states are left alone. ComboBox1 to ComboBox3 and ComboBox9 on Form1 get their
    ''' earlier choice mapped to the Greek item by caption; every other list keeps its choice by
    ''' position, as both languages list its items in the same order.
    ''' </summary>
    Private Sub GreekToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GreekToolStripMenuItem.Click
        ' The flag is set to True before any control changes. Apart from the controls, it is the
        ' only state this method's own body writes.
        Module1.Language = True

        ' Holds one list's caption, read just before that list is cleared. It is reused in turn
        ' for Form1's ComboBox1, ComboBox2, ComboBox3 and ComboBox9, each read overwriting the
        ' last.
        Dim str As String

        ' The lists that keep their choice by position, read before they are cleared and set
        ' again once both forms are rebuilt.
        Dim Chosen As Dictionary(Of ComboBox, Integer) = ChoicesKeptByPosition()

        ' In Visual Basic, naming the form type here refers to its default instance. Only that
        ' instance is relabelled, and any Form1 created with New keeps its text.
        With Form1
            ' These four step-button captions are repeated word for word on Form2, Form3 and
            ' Form4. A change to one has to be made in all four places to keep the forms alike.
            .Button1.Text = "Βήμα 1: Ιδιότητες κτιρίου"
            .Button2.Text = "Βήμα 2: Συνδεδεμένα δίκτυα"
            .Button3.Text = "Βήμα 3: Αποτελέσματα και ΣΑΠ"
            .Button4.Text = "Βήμα 4: Εμφάνιση υπολογισμών"
            .Label1.Text = "1. Γενικές ιδιότητες κτιρίου"
            .Label2.Text = "Τύπος κτιρίου"
            .Label3.Text = "Υπηρεσίες προς το κοινό"
            .Label4.Text = "Πολιτιστική κληρονομιά"
            .Label5.Text = "Ημέρες κεραυνοπληξίας ανά χρόνο"
            .Label6.Text = "Τοποθεσία κατασκευής"
            .Label7.Text = "Περιβάλλον κατασκευής"
            .Label8.Text = "Τύπος πατώματος εσωτερικά του κτιρίου"
            .Label9.Text = "Επίπεδο πανικού"
            .Label10.Text = "Κίνδυνος φωτιάς ή έκρηξης"
            .Label11.Text = "2. Γεωμετρικές ιδιότητες κτιρίου"
            .Label12.Text = "Προσοχή:  Αν η υπο μελέτη κατασκευή είναι τμήμα ενός κτιρίου και χωρίζεται από αυτό με κάθετους πυράντοχους τοίχους, εισάγετε παρακάτω τις διαστάσεις μόνο τις κατασκευής αυτής, κι όχι όλου του κτιρίου"
            .Label13.Text = "Συλλεκτήρια επιφάνεια (m2)"
            .Label14.Text = "Εξωτερική συλλεκτήρια επιφάνεια (m2)"
            .Label17.Text = "Ύψος (m)"
            ' Label18 and Label19 get their rectangular-shape captions first. The shape checks
            ' below then override them, so these lines must stay above those checks or the
            ' override is lost.
            .Label18.Text = "Μήκος (m)"
            .Label19.Text = "Πλάτος (m)"
            .Label20.Text = "Μήκος2 (m)"
            .Label21.Text = "Πλάτος2 (m)"
            .Label22.Text = "Μήκος3 (m)"
            .Label23.Text = "Πλάτος3 (m)"
            .Label24.Text = "Ύπαρξη προεξοχής"
            .Label25.Text = "Ύψος προεξοχής (m)"
            .Label26.Text = "Δειτε τους ακόλουθους χάρτες"
            .Label27.Text = "Ώρες παρουσίας ανθρώπων μέσα στο κτίριο το χρόνο"
            .Label28.Text = "Εισάγετε τις ώρες"
            .Label29.Text = "Μεταλλική κατασκευή"
            .Label30.Text = "Είναι το κτίριο φτιαγμένο από συνεχές μεταλλικό πλέγμα;"
            .Label31.Text = "Εισάγετε την απόσταση μεταξύ των μεταλλικών κάθετων δοκών"

            .CheckBox1.Text = "Επεξηγήσεις"

            .RadioButton1.Text = "Ορθογωνικό σχήμα"
            .RadioButton2.Text = "Κυλινδρικό σχήμα"
            .RadioButton3.Text = "Σχήμα L"
            .RadioButton4.Text = "Σχήμα Π"

            ' The three checks are separate Ifs, not ElseIf. If more than one button were checked,
            ' the later If would win. With RadioButton2 checked, Label19 becomes the diameter
            ' caption and Label18 keeps the plain length caption. With RadioButton1 checked, no If
            ' fires and both keep the captions set above.
            If .RadioButton2.Checked = True Then
                .Label19.Text = "Διάμετρος (m)"
            End If
            ' RadioButton3 and RadioButton4 give identical captions. Label18 moves from length to
            ' width-1 and Label19 from width to length-1, so the two labels swap meaning compared
            ' with the rectangular case.
            If .RadioButton3.Checked = True Then
                .Label19.Text = "Μήκος1 (m)"
                .Label18.Text = "Πλάτος1 (m)"
            End If
            If .RadioButton4.Checked = True Then
                .Label19.Text = "Μήκος1 (m)"
                .Label18.Text = "Πλάτος1 (m)"
            End If

            ' The caption must be read before Clear, because emptying Items drops the current
            ' selection and the box's own text can go with it.
            str = .ComboBox1.Text
            .ComboBox1.Items.Clear()
            .ComboBox1.Items.Add("Καμία")
            .ComboBox1.Items.Add("Αναντικατάστατη")

            ' Each case names the English caption and the Greek one, so a box that already shows
            ' Greek, when this menu item is clicked a second time, keeps its choice too. An empty
            ' box matches no case and ComboBox1.Text is not set.
            Select Case str
                ' A box showing "Irreplaceable value" takes the second case. Setting Text to a
                ' caption that is now an item selects that item, here index 1. Each Case string
                ' must equal its item string character for character, or the choice is silently
                ' lost.
                Case "No heritage value", "Καμία"
                    .ComboBox1.Text = "Καμία"
                Case "Irreplaceable value", "Αναντικατάστατη"
                    .ComboBox1.Text = "Αναντικατάστατη"
            End Select

            ' The same capture, rebuild and match sequence as ComboBox1, with four captions.
            str = .ComboBox2.Text
            .ComboBox2.Items.Clear()
            .ComboBox2.Items.Add("Περιτριγυρισμένο από υψηλότερα αντικείμενα ή δέντρα")
            .ComboBox2.Items.Add("Περιτριγυρισμένο από ίσου ή μικρότερου ύψους αντικείμενα ή δέντρα")
            .ComboBox2.Items.Add("Απομονωμένο, χωρίς ύπαρξη αντικειμένων σε απόσταση 3*H")
            .ComboBox2.Items.Add("Απομονωμένο πάνω σε ύψωμα")

            ' A box showing "Isolated, no other objects or trees in a distance of 3*H" matches the
            ' third case and ends on index 2. Any caption edited in the Items.Add lines above must
            ' be edited in the matching Case too.
            Select Case str
                Case "Surrounded by higher objects or trees", "Περιτριγυρισμένο από υψηλότερα αντικείμενα ή δέντρα"
                    .ComboBox2.Text = "Περιτριγυρισμένο από υψηλότερα αντικείμενα ή δέντρα"
                Case "Surrounded by objects or trees of the same height or smaller", "Περιτριγυρισμένο από ίσου ή μικρότερου ύψους αντικείμενα ή δέντρα"
                    .ComboBox2.Text = "Περιτριγυρισμένο από ίσου ή μικρότερου ύψους αντικείμενα ή δέντρα"
                Case "Isolated, no other objects or trees in a distance of 3*H", "Απομονωμένο, χωρίς ύπαρξη αντικειμένων σε απόσταση 3*H"
                    .ComboBox2.Text = "Απομονωμένο, χωρίς ύπαρξη αντικειμένων σε απόσταση 3*H"
                Case "Isolated on a hilltop or a knoll", "Απομονωμένο πάνω σε ύψωμα"
                    .ComboBox2.Text = "Απομονωμένο πάνω σε ύψωμα"
            End Select

            str = .ComboBox3.Text
            .ComboBox3.Items.Clear()
            .ComboBox3.Items.Add("Απομονωμένο")
            .ComboBox3.Items.Add("Ημιαστικό")
            .ComboBox3.Items.Add("Αστικό")
            .ComboBox3.Items.Add("Αστικό με ψηλά κτίρια (>20m ύψος)")

            ' Only the four captions below, in either language, are matched; any other text leaves
            ' ComboBox3.Text unset.
            Select Case str
                ' Select Case compares whole strings. "Urban with tall buildings (>20m tall)"
                ' therefore skips this third case and only matches the fourth, ending on index 3
                ' rather than index 2.
                Case "Rural", "Απομονωμένο"
                    .ComboBox3.Text = "Απομονωμένο"
                Case "Suburban", "Ημιαστικό"
                    .ComboBox3.Text = "Ημιαστικό"
                Case "Urban", "Αστικό"
                    .ComboBox3.Text = "Αστικό"
                Case "Urban with tall buildings (>20m tall)", "Αστικό με ψηλά κτίρια (>20m ύψος)"
                    .ComboBox3.Text = "Αστικό με ψηλά κτίρια (>20m ύψος)"
            End Select

            ' ComboBox4 to ComboBox10 get their choice back by position at the end, but for
            ' ComboBox9, matched by caption here.
            .ComboBox4.Items.Clear()
            ' The choice here comes back only through its stored index. Reordering, adding or
            ' dropping items shifts which caption that index lands on.
            .ComboBox4.Items.Add("Αγροτικό, τσιμέντο")
            .ComboBox4.Items.Add("Μάρμαρο, κεραμικά")
            .ComboBox4.Items.Add("Χώμα, χαλί")
            .ComboBox4.Items.Add("Άσφαλτος, μουσαμάς, ξύλο")

            ' Five items, indexes 0 to 4. A stored index of 4 lands on the high-panic caption, the
            ' last item.
            .ComboBox5.Items.Clear()
            .ComboBox5.Items.Add("Κανένας ειδικός κίνδυνος")
            .ComboBox5.Items.Add("Χαμηλό επίπεδο πανικού (<100άτομα)")
            .ComboBox5.Items.Add("Μέσο επίπεδο πανικού (100-1000άτομα)")
            .ComboBox5.Items.Add("Δυσκολία εκκένωσης (νοσοκομεία)")
            .ComboBox5.Items.Add("Υψηλό επίπεδο πανικού (>1000άτομα)")

            ' Seven items, ordered from the longest explosive atmosphere down to no fire risk. The
            ' restore step relies on that order alone.
            .ComboBox6.Items.Clear()
            .ComboBox6.Items.Add("Εκρηκτική ατμόσφαιρα για μεγάλες χρονικές περιόδους")
            .ComboBox6.Items.Add("Εκρηκτική ατμόσφαιρα περιστασιακά")
            .ComboBox6.Items.Add("Εκρηκτική ατμόσφαιρα για μικρές χρονικές περιόδους")
            .ComboBox6.Items.Add("Υψηλός κίνδυνος φωτιάς")
            .ComboBox6.Items.Add("Μέτριος κίνδυνος φωτιάς")
            .ComboBox6.Items.Add("Χαμηλός κίνδυνος φωτιάς")
            .ComboBox6.Items.Add("Κανένας κίνδυνος φωτιάς")

            ' Yes sits at index 0 here, and ComboBox7 keeps its choice by position, not by
            ' meaning.
            .ComboBox7.Items.Clear()
            .ComboBox7.Items.Add("Ναι")
            .ComboBox7.Items.Add("Όχι")

            ' Seven items. A stored index of 6 lands on "Άλλο", the last entry, and an index of 2
            ' on the 730-hour entry.
            .ComboBox8.Items.Clear()
            .ComboBox8.Items.Add("24 ώρες (2 ώρες ανά μήνα)")
            .ComboBox8.Items.Add("120 ώρες (10 ώρες ανά μήνα)")
            .ComboBox8.Items.Add("730 ώρες (2 ώρες ανά ημέρα)")
            .ComboBox8.Items.Add("3650 ώρες (10 ώρες ανά ημέρα)")
            .ComboBox8.Items.Add("4380 ώρες (12 ώρες ανά ημέρα)")
            .ComboBox8.Items.Add("8760 ώρες (24 ώρες ανά ημέρα)")
            .ComboBox8.Items.Add("Άλλο")

            ' Greek lists Yes first and English No first, so the choice is kept by its meaning.
            str = .ComboBox9.Text
            .ComboBox9.Items.Clear()
            .ComboBox9.Items.Add("Ναι")
            .ComboBox9.Items.Add("Όχι")
            ' A box showing "No" lands on "Όχι" at index 1. Text in neither language, including an
            ' empty box, matches no case and leaves the box unselected.
            Select Case str
                Case "Yes", "Ναι"
                    .ComboBox9.Text = "Ναι"
                Case "No", "Όχι"
                    .ComboBox9.Text = "Όχι"
            End Select
            ' No comes first here, unlike ComboBox7 and ComboBox9. The stored index is re-applied
            ' as is.
            .ComboBox10.Items.Clear()
            .ComboBox10.Items.Add("Όχι")
            .ComboBox10.Items.Add("Ναι")

        End With

        ' Only Text properties and list contents change on Form2. The Checked state of its check
        ' boxes and radio buttons is left as it was.
        With Form2
            .Button1.Text = "Βήμα 1: Ιδιότητες κτιρίου"
            .Button2.Text = "Βήμα 2: Συνδεδεμένα δίκτυα"
            .Button3.Text = "Βήμα 3: Αποτελέσματα και ΣΑΠ"
            .Button4.Text = "Βήμα 4: Εμφάνιση υπολογισμών"

            .Label1.Text = "Επιλέξτε αν υπάρχουν συνδεδεμένες υπηρεσίες στην κατασκευή"
            .GroupBox1.Text = "Επιλέξτε τις συνδεδεμένες υπηρεσίες στην κατασκευή"
            .CheckBox1.Text = "Παροχή ρεύματος"
            .CheckBox2.Text = "Τηλέφωνο"
            .CheckBox3.Text = "Καλώδια σηματοδοσίας 1"
            .CheckBox4.Text = "Καλώδια σηματοδοσίας 2"

            ' Every Form2 list is cleared and refilled here, and gets its choice back by position
            ' at the end.
            .ComboBox1.Items.Clear()
            ' No sits at index 0, so a stored index of 0 keeps No selected.
            .ComboBox1.Items.Add("Όχι")
            .ComboBox1.Items.Add("Ναι")

            ' The tab captions repeat CheckBox1 to CheckBox4 word for word. A change to one pair
            ' needs the same change in the other.
            .TabPage1.Text = "Παροχή ρεύματος"
            .TabPage2.Text = "Τηλέφωνο"
            .TabPage3.Text = "Καλώδια σηματοδοσίας 1"
            .TabPage4.Text = "Καλώδια σηματοδοσίας 2"

            ' Only GroupBox2 carries the substation caption. The other three pairs get just the
            ' external and internal wiring captions.
            .GroupBox2.Text = "Χαρακτηριστικά εξωτερικού κτιρίου υποσταθμού"
            .GroupBox3.Text = "Χαρακτηριστικά εξωτερικής καλωδίωσης"
            .GroupBox4.Text = "Χαρακτηριστικά εσωτερικής καλωδίωσης"

            .GroupBox6.Text = "Χαρακτηριστικά εξωτερικής καλωδίωσης"
            .GroupBox5.Text = "Χαρακτηριστικά εσωτερικής καλωδίωσης"

            .GroupBox8.Text = "Χαρακτηριστικά εξωτερικής καλωδίωσης"
            .GroupBox7.Text = "Χαρακτηριστικά εσωτερικής καλωδίωσης"

            .GroupBox10.Text = "Χαρακτηριστικά εξωτερικής καλωδίωσης"
            .GroupBox11.Text = "Χαρακτηριστικά εσωτερικής καλωδίωσης"

            ' This first block is the only one with labels for substation presence, line type and
            ' equipment withstand. The three later blocks each start with a label saying no
            ' external substation is assumed.
            .Label2.Text = "Ύπαρξη εξωτερικού κτιρίου υποσταθμού"
            .Label4.Text = "Τοποθεσία εξωτερικού κτιρίου υποσταθμού"
            .Label9.Text = "Εγκατάσταση γραμμής"
            .Label10.Text = "Μήκος γραμμής (m). Αν το μήκος είναι άγνωστο τότε L=1000m"
            .Label11.Text = "Τύπος γραμμής ρεύματος"
            .Label7.Text = "Μόνωση γραμμής"
            .Label8.Text = "Σύνδεση της μόνωσης στην είσοδο"
            .Label38.Text = "Θεωρείται ότι η αντίσταση της μόνωσης ενός υπόγειου καλωδίου υψηλής τάσης (HV) είναι μεταξύ 1 Ω/km και 5 Ω/km"
            .Label12.Text = "Τύπος εσωτερικής καλωδίωσης"
            .Label13.Text = "Διηλεκτρική αντοχή εξοπλισμού"

            .Label15.Text = "Θεωρείται ότι δεν υπάρχει εξωτερικό κτίριο υποσταθμού"
            .Label16.Text = "Εγκατάσταση γραμμής"
            .Label17.Text = "Μήκος γραμμής (m). Αν το μήκος είναι άγνωστο τότε L=1000m"
            .Label18.Text = "Μόνωση γραμμής"
            .Label19.Text = "Σύνδεση της μόνωσης στην είσοδο"
            .Label39.Text = "Θεωρείται ότι η αντίσταση της μόνωσης του καλωδίου είναι 5 Ω/km"
            .Label41.Text = "Τύπος εσωτερικής καλωδίωσης"

            .Label21.Text = "Θεωρείται ότι δεν υπάρχει εξωτερικό κτίριο υποσταθμού"
            .Label22.Text = "Εγκατάσταση γραμμής"
            .Label23.Text = "Μήκος γραμμής (m). Αν το μήκος είναι άγνωστο τότε L=1000m"
            .Label24.Text = "Μόνωση γραμμής"
            .Label25.Text = "Σύνδεση της μόνωσης στην είσοδο"
            .Label40.Text = "Θεωρείται ότι η αντίσταση της μόνωσης του καλωδίου είναι 5 Ω/km"
            .Label26.Text = "Τύπος εσωτερικής καλωδίωσης"

            .Label14.Text = "Θεωρείται ότι δεν υπάρχει εξωτερικό κτίριο υποσταθμού"
            .Label32.Text = "Εγκατάσταση γραμμής"
            .Label33.Text = "Μήκος γραμμής (m). Αν το μήκος είναι άγνωστο τότε L=1000m"
            .Label34.Text = "Μόνωση γραμμής"
            .Label35.Text = "Σύνδεση της μόνωσης στην είσοδο"
            .Label36.Text = "Τύπος εσωτερικής καλωδίωσης"

            ' Captions run from 1,5KV to 6KV in ascending order. Whichever button was checked
            ' stays checked.
            .RadioButton1.Text = "1,5KV: Συσκευές συνδεδεμένες με την ηλεκτρική εγκατάσταση που περιέχουν ευαίσθητα ηλεκτρονικά κυκλώματα"
            .RadioButton2.Text = "2,5KV: Συσκευές συνδεδεμένες με την ηλεκτρική εγκατάσταση για οικιακή χρήση χωρίς να περιέχουν ευαίσθητα ηλεκτρονικά κυκλώματα"
            .RadioButton3.Text = "4KV: Συσκευές μόνιμα συνδεδεμένες με την ηλεκτρική εγκατάσταση, όπως κινητήρες, γεννήτριες, αντλίες νερού και γενικά βιομηχανικού τύπου εξοπλισμός"
            .RadioButton4.Text = "6KV: Υλικά χρησιμοποιούμενα σε διατάξεις ηλεκτρολογικών εγκαταστάσεων όπως καλώδια, τηκτές ασφάλειες και γενικότερα υλικά ράγας"

            ' No sits first, so a stored index keeps its yes/no meaning only if the list it came
            ' from also lists No first.
            .ComboBox2.Items.Clear()
            .ComboBox2.Items.Add("Όχι")
            .ComboBox2.Items.Add("Ναι")

            ' These captions are worded differently from Form1's ComboBox2, but this list is
            ' restored only by index, so its wording need not match anything.
            .ComboBox3.Items.Clear()
            .ComboBox3.Items.Add("Περιτριγυρισμένο από υψηλότερα αντικείμενα ή δέντρα")
            .ComboBox3.Items.Add("Περιτριγυρισμένο από ίδιου ή μικρότερου ύψους αντικείμενα ή δέντρα")
            .ComboBox3.Items.Add("Απομονωμένο")
            .ComboBox3.Items.Add("Απομονωμένο σε ύψωμα")

            ' Four lists, one per block, share each item set. ComboBox4, 9, 13 and 19 share the
            ' installation items; 6, 10, 14 and 20 the line insulation items; 7, 11, 15 and 21 the
            ' connection items; 8, 12, 16 and 22 the internal wiring items. A caption change
            ' belongs in all four copies.
            .ComboBox4.Items.Clear()
            .ComboBox4.Items.Add("Εναέρια καλώδια")
            .ComboBox4.Items.Add("Υπόγεια καλώδια")
            .ComboBox4.Items.Add("Θαμμένα καλώδια τα οποία οδεύουν καθ' όλο το μήκος τους κάτω από πλέγμα γείωσης")

            .ComboBox5.Items.Clear()
            ' ComboBox5 has no copy in the later blocks, matching the line-type label that only
            ' the first block has.
            .ComboBox5.Items.Add("Χαμηλής τάσης")
            .ComboBox5.Items.Add("Υψηλής τάσης με μετασχηματιστή Υψηλής/Χαμηλής")

            .ComboBox6.Items.Clear()
            .ComboBox6.Items.Add("Αμόνωτη γραμμή")
            .ComboBox6.Items.Add("Μονωμένη γραμμή")
            .ComboBox6.Items.Add("Προστατευμένη γραμμή έναντι κεραυνών (εντός μεταλλικού σωλήνα, κτλ)")

            .ComboBox7.Items.Clear()
            .ComboBox7.Items.Add("Σύνδεση μόνωσης σε διαφορετικό Ισοδυναμικό Ζυγό από τον εξοπλισμό")
            .ComboBox7.Items.Add("Σύνδεση μόνωσης στον ίδιο Ισοδυναμικό Ζυγό με τον εξοπλισμό")

            .ComboBox8.Items.Clear()
            .ComboBox8.Items.Add("Αμόνωτα καλώδια")
            .ComboBox8.Items.Add("ΑΑμόνωτα καλώδια με πρόβλεψη για αποφυγή μεγάλων βρόχων καλωδίων")
            .ComboBox8.Items.Add("Αμόνωτα καλώδια με πρόβλεψη για αποφυγή βρόχων καλωδίων")
            .ComboBox8.Items.Add("Μονωμένα καλώδια")

            ' The second block's lists start here, with the same item order as ComboBox4, 6, 7 and
            ' 8 so the same stored index means the same choice.
            .ComboBox9.Items.Clear()
            .ComboBox9.Items.Add("Εναέρια καλώδια")
            .ComboBox9.Items.Add("Υπόγεια καλώδια")
            .ComboBox9.Items.Add("Θαμμένα καλώδια τα οποία οδεύουν καθ' όλο το μήκος τους κάτω από πλέγμα γείωσης")

            .ComboBox10.Items.Clear()
            .ComboBox10.Items.Add("Αμόνωτη γραμμή")
            .ComboBox10.Items.Add("Μονωμένη γραμμή")
            .ComboBox10.Items.Add("Προστατευμένη γραμμή έναντι κεραυνών (εντός μεταλλικού σωλήνα, κτλ)")

            .ComboBox11.Items.Clear()
            .ComboBox11.Items.Add("Σύνδεση μόνωσης σε διαφορετικό Ισοδυναμικό Ζυγό από τον εξοπλισμό")
            .ComboBox11.Items.Add("Σύνδεση μόνωσης στον ίδιο Ισοδυναμικό Ζυγό με τον εξοπλισμό")

            .ComboBox12.Items.Clear()
            .ComboBox12.Items.Add("Αμόνωτα καλώδια")
            .ComboBox12.Items.Add("Αμόνωτα καλώδια με πρόβλεψη για αποφυγή μεγάλων βρόχων καλωδίων")
            .ComboBox12.Items.Add("Αμόνωτα καλώδια με πρόβλεψη για αποφυγή βρόχων καλωδίων")
            .ComboBox12.Items.Add("Μονωμένα καλώδια")

            .ComboBox13.Items.Clear()
            .ComboBox13.Items.Add("Εναέρια καλώδια")
            .ComboBox13.Items.Add("Υπόγεια καλώδια")
            .ComboBox13.Items.Add("Θαμμένα καλώδια τα οποία οδεύουν καθ' όλο το μήκος τους κάτω από πλέγμα γείωσης")

            .ComboBox14.Items.Clear()
            .ComboBox14.Items.Add("Αμόνωτη γραμμή")
            .ComboBox14.Items.Add("Μονωμένη γραμμή")
            .ComboBox14.Items.Add("Προστατευμένη γραμμή έναντι κεραυνών (εντός μεταλλικού σωλήνα, κτλ)")

            .ComboBox15.Items.Clear()
            .ComboBox15.Items.Add("Σύνδεση μόνωσης σε διαφορετικό Ισοδυναμικό Ζυγό από τον εξοπλισμό")
            .ComboBox15.Items.Add("Σύνδεση μόνωσης στον ίδιο Ισοδυναμικό Ζυγό με τον εξοπλισμό")

            .ComboBox16.Items.Clear()
            .ComboBox16.Items.Add("Αμόνωτα καλώδια")
            .ComboBox16.Items.Add("Αμόνωτα καλώδια με πρόβλεψη για αποφυγή μεγάλων βρόχων καλωδίων")
            .ComboBox16.Items.Add("Αμόνωτα καλώδια με πρόβλεψη για αποφυγή βρόχων καλωδίων")
            .ComboBox16.Items.Add("Μονωμένα καλώδια")

            .ComboBox19.Items.Clear()
            .ComboBox19.Items.Add("Εναέρια καλώδια")
            .ComboBox19.Items.Add("Υπόγεια καλώδια")
            .ComboBox19.Items.Add("Θαμμένα καλώδια τα οποία οδεύουν καθ' όλο το μήκος τους κάτω από πλέγμα γείωσης")

            .ComboBox20.Items.Clear()
            .ComboBox20.Items.Add("Αμόνωτη γραμμή")
            .ComboBox20.Items.Add("Μονωμένη γραμμή")
            .ComboBox20.Items.Add("Προστατευμένη γραμμή έναντι κεραυνών (εντός μεταλλικού σωλήνα, κτλ)")

            .ComboBox21.Items.Clear()
            .ComboBox21.Items.Add("Σύνδεση μόνωσης σε διαφορετικό Ισοδυναμικό Ζυγό από τον εξοπλισμό")
            .ComboBox21.Items.Add("Σύνδεση μόνωσης στον ίδιο Ισοδυναμικό Ζυγό με τον εξοπλισμό")

            .ComboBox22.Items.Clear()
            .ComboBox22.Items.Add("Αμόνωτα καλώδια")
            .ComboBox22.Items.Add("Αμόνωτα καλώδια με πρόβλεψη για αποφυγή μεγάλων βρόχων καλωδίων")
            .ComboBox22.Items.Add("Αμόνωτα καλώδια με πρόβλεψη για αποφυγή βρόχων καλωδίων")
            .ComboBox22.Items.Add("Μονωμένα καλώδια")
        End With

        ' Runs only once both Form1 and Form2 are refilled, since setting an index on an empty
        ' list would fail. Each stored index must be -1 or below the rebuilt list's item count, or
        ' SelectedIndex throws ArgumentOutOfRangeException. Form1's ComboBox8 at index 2 before
        ' the switch ends on its 730-hour entry.
        For Each choice As KeyValuePair(Of ComboBox, Integer) In Chosen
            ' Setting SelectedIndex raises the box's SelectedIndexChanged event, so any handler on
            ' these lists runs once per restored list, during this loop.
            choice.Key.SelectedIndex = choice.Value
        Next

        ' Form3 has no lists rebuilt here, so its relabelling can safely follow the restore loop.
        With Form3
            .Button1.Text = "Βήμα 1: Ιδιότητες κτιρίου"
            .Button2.Text = "Βήμα 2: Συνδεδεμένα δίκτυα"
            .Button3.Text = "Βήμα 3: Αποτελέσματα και ΣΑΠ"
            .Button4.Text = "Βήμα 4: Εμφάνιση υπολογισμών"
            ' Label7 and Label13 below quote this caption inside their text. Keep all three
            ' identical or the instructions point to a button that is not there.
            .Button5.Text = "Ανανέωση"

            .Label1.Text = "Μέθοδοι Αντικεραυνικής Προστασίας"
            .Label2.Text = "1. Για να μειωθεί η πιθανότητα ότι κεραυνικό πλήγμα πάνω σε κτίριο θα προκαλέσει φυσικές καταστροφές"
            .Label3.Text = "2. Για να μειωθεί η πιθανότητα ότι κεραυνικό πλήγμα πάνω σε κτίριο θα προκαλέσει καταστροφές των εσωτερικών συστημάτων"
            .Label4.Text = "3. Για να μειωθεί η πιθανότητα ότι κεραυνικό πλήγμα πάνω σε κτίριο θα προκαλέσει προβλήματα σε ανθρώπους από επικίνδυνες βηματικές τάσεις και τάσεις επαφής"
            .Label5.Text = "4. Για να μειωθεί η πιθανότητα ότι κεραυνικό πλήγμα σε εισερχόμενη γραμμή θα προκαλέσει προβλήματα σε ανθρώπους από επικίνδυνες βηματικές τάσεις και τάσεις επαφής"
            .Label6.Text = "5. Προφυλάξεις επιπτώσεων πυρκαγιάς"

            .Label7.Text = "Αν το κελί με τις τιμές των υπολογιζόμενων 'R' είναι κόκκινο (εκτός ορίων) τότε επανεπιλέξτε μέτρα αντικεραυνικής προστασίας και πατήστε 'Ανανέωση'"

            .Label13.Text = "Πατήστε 'Ανανέωση' για υπολογισμούς"

            ' Label211 down to Label208 carry L1 to L4, so the label numbers run opposite to the
            ' loss numbers.
            .Label211.Text = "L1: Απώλεια ανθρώπινης ζωής"
            .Label210.Text = "L2: Απώλεια υπηρεσιών κοινής ωφέλειας"
            .Label209.Text = "L3: Απώλεια πολιτιστικής κληρονομιάς"
            .Label208.Text = "L4: Απώλειες οικονομικού μεγέθους "

            .GroupBox1.Text = "Σύστημα Αντικεραυνικής Προστασίας (ΣΑΠ)"
            .GroupBox2.Text = "Διάταξη Προστασίας από υπερτάσεις (Surge Protective Device, SPD)"
            .GroupBox7.Text = "Κίνδυνοι"
            .GroupBox6.Text = "Επιμέρους Κίνδυνοι"

            .RadioButton1.Text = "Κανένα ΣΑΠ"
            .RadioButton2.Text = "επίπεδο ΣΑΠ : IV"
            .RadioButton3.Text = "επίπεδο ΣΑΠ : III"
            .RadioButton4.Text = "επίπεδο ΣΑΠ : II"
            .RadioButton5.Text = "επίπεδο ΣΑΠ : I"
            .RadioButton6.Text = "επίπεδο ΣΑΠ : I και επιπρόσθετα συνεχόμενος σκελετός, μεταλλικός ή από ενισχυμένο σκυρόδεμα που δρα σαν φυσικό σύστημα αγωγών καθόδου"
            .RadioButton7.Text = "επίπεδο ΣΑΠ : I και επιπρόσθετα μεταλλική σκεπή με πλήρη αντικεραυνική προστασία, μαζί με συνεχόμενο σκελετό, μεταλλικό ή από ενισχυμένο σκυρόδεμα που δρα σαν φυσικό σύστημα αγωγών καθόδου"

            ' The surge-device captions follow the same strongest-last order as the buttons above.
            .RadioButton8.Text = "Καμία συσκευή προστασίας υπερτάσεων"
            .RadioButton9.Text = "SPD σχεδιασμένη για ΕΑΠ : III- IV (ΕΑΠ : Επίπεδο Αντικεραυνικής Προστασίας)"
            .RadioButton10.Text = "SPD σχεδιασμένη για ΕΑΠ : II"
            .RadioButton11.Text = "SPD σχεδιασμένη για ΕΑΠ : I"
            .RadioButton12.Text = "SPD σχεδιασμένη για ΕΑΠ : I και χρήση SPD με καλύτερα χαρακτηριστικά (υψηλότερο ονομαστικό ρεύμα, χαμηλότερη παραμένουσα τάση, κλπ)"

            ' The no-measures caption sits among independent check boxes. This method leaves their
            ' Checked states as they were, whatever combination they hold.
            .CheckBox1.Text = "Δεν υπάρχουν μέτρα προστασίας"
            .CheckBox2.Text = "Προειδοποιητικές πινακίδες (κοντά σε κάθε αγωγό καθόδου)"
            .CheckBox3.Text = "Κάλυψη των εκτεθειμένων αγωγών καθόδου με μονωτικό υλικό"
            .CheckBox4.Text = "Αποτελεσματική ισοδυναμική επιφάνεια γύρω από κάθε αγωγό καθόδου"
            .CheckBox5.Text = "Φυσικά εμπόδια (π.χ. γύρω από τους αγωγούς καθόδου)"
            .CheckBox6.Text = "Ο φέρον σκελετός του κτηρίου χρησιμοποιείται σαν σύστημα αγωγών καθόδου"

            ' RadioButton13 reuses CheckBox1's caption word for word, but in a separate group.
            .RadioButton13.Text = "Δεν υπάρχουν μέτρα προστασίας"
            .RadioButton14.Text = "Ηλεκτρική μόνωση (της εισερχόμενης εξωτερικής καλωδίωσης με την καλωδίωση στο εσωτερικό του κτιρίου, π.χ. με μετασχηματιστή απομόνωσης)"
            .RadioButton15.Text = "Φυσικά εμπόδια"

            .Label8.Text = "Παραδοχή: δεν υπάρχουν προειδοποιητικές πινακίδες κοντά στις γραμμές εισόδου"

            .RadioButton16.Text = "Καμία προφύλαξη"
            .RadioButton17.Text = "Μια από τις ακόλουθες προφυλάξεις: πυροσβεστήρες, σύστημα πυρόσβεσης, αυτόματο σύστημα αναγγελίας πυργαγιάς, πυροσβεστικές φωλιές, πυροδιαμερίσματα, οδεύσεις διαφυγής"
            .RadioButton18.Text = "Μια από τις ακόλουθες προφυλάξεις: σύστημα πυρόσβεσης, αυτόματο σύστημα αναγγελίας πυργαγιάς (μόνο για προστασία υπερτάσεων και άλλες ζημιές και όταν η πυροσβεστική μπορεί να φτάσει εντός 10min)"

            ' The caption is set here whatever is chosen on Form1. This method does not decide
            ' whether the label is shown.
            .Label14.Text = "Έχει επιλεγεί Κίνδυνος Πυρκαγιάς. rp=1"
            .Label255.Text = "Υπολογιζόμενα R x 10E-6"
            .Label9.Text = "Ανεκτά Rt x 10E-6"
        End With

        ' Form4 gets only its step buttons, its update button and its section headings. Its other
        ' labels keep their current text.
        With Form4
            .Button1.Text = "Βήμα 1: Ιδιότητες κτιρίου"
            .Button2.Text = "Βήμα 2: Συνδεδεμένα δίκτυα"
            .Button3.Text = "Βήμα 3: Αποτελέσματα και ΣΑΠ"
            .Button4.Text = "Βήμα 4: Εμφάνιση υπολογισμών"
            ' This caption differs from Form3's Button5 caption, so Form3's instruction labels
            ' refer only to Form3's button.
            .Button5.Text = "Πατήστε για ενημέρωση"

            .Label2.Text = "Χαρακτηριστικά της κατασκευής"
            .Label29.Text = "Χαρακτηριστικά των εισερχόμενων γραμμών"
            .Label113.Text = "Τυπικές μέσες τιμές απωλειών"
            .Label147.Text = "Υπολογιζόμενα στοιχεία σχετικά με την κατασκευή"
            .Label182.Text = "Υπολογιζόμενα στοιχεία σχετικά με τις εισερχόμενες γραμμές"
            .Label203.Text = "Απώλειες"
            .Label213.Text = "Υπολογιζόμενες τιμές ρίσκων R"

            .Label31.Text = "ΔΕΗ"
            .Label32.Text = "ΟΤΕ"

        End With

    End Sub
End Class
