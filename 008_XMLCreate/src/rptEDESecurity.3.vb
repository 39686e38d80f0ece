Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Partial Public Class rptEDESecurity

    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Private Methods "


    ''' <summary>
    ''' Maps an old two-part code to the authority's new code. An empty result means the old code
    ''' has no new counterpart, and any code not listed is returned unchanged.
    ''' </summary>
    Private Function RevertAteleia(ByVal Code44a As String, ByVal Code44b As String) As String
        ' Only the joined text is matched, so the split between the two parts does not matter:
        ' ("Ξ", "17") and ("Ξ1", "7") both give "Ξ17", which maps to "R17". A part that is Nothing
        ' adds no characters.
        Dim CodeALL As String = Code44a + Code44b

        ' Labels must match character for character. A Greek letter and a Latin letter that look
        ' alike are different characters, so a prefix typed in the other alphabet falls through to
        ' Case Else unchanged. The first matching Case wins, so a label repeated further down
        ' would never be reached.
        Select Case CodeALL
            ' Several old codes can fold into one new code, so a new code cannot be turned back
            ' into a single old one.
            Case "Α57", "Α60" 'Τροφεία, έξοδα επαγγελματικής κατάρτισης και επαγγελματικής αποκατάστασης. (έως 3.000)
                Return "A57"
            Case "Α58", "Α59" 'Τροφεία, έξοδα επαγγελματικής κατάρτισης και επαγγελματικής αποκατάστασης. (από 3.001) 
                Return "A58"
            Case "Α61" 'Δάνεια- Ενοίκια αποκατάστασης 
                Return "A59"
            Case "Α62" 'Δάνεια- Ενοίκια αποκατάστασης 
                Return "A60"
            Case "Γ15" 'Έολα που αφορούν σε εικόνα λόγω συμμετοχής σε μουσικό συγκρότημα 
                Return "G10"
            Case "Γ02" 'Έσοδα από συγγγραφή ή παραγωγή και μεταφορά επιστημονικών έργων και ερευνητικών αποτελεσμάτων 
                Return "G11"
            Case "Γ03" 'Έσοδα από διάλεξης, διαλέξεις σε ανωτάτη , ανώτερη εκπαίδευση 
                Return "G12"
            ' Three old codes all become G23.
            Case "Γ11", "Γ12", "Γ64" 'Έσοδα από παρουσίαση στην τηλεόραση. 
                Return "G23"
            Case "Γ66", "Γ68" 'Έσοδα από χρήση κυναγετικού όπλου σε αγώνες σκοποβολής που οργανώνονται με επίσημη σύμβαση 
                Return "G43"
            Case "Γ67", "Γ69" 'Έσοδα από αποζημίωση που καταβάλλονται από Διεθνείς Ναυτιλιακά Γραφεία Τύπου 
                Return "G44"
            Case "Η01" 'Αγροτικά εισοδήματα 
                Return "H01"
            Case "Θ63" 'Εισοδήματα από μισθώσεις επαγγελματικής στέγης. 
                Return "F63"
            Case "Θ01" 'Εισοδήματα από εκμίσθωση κάθε είδους ακινήτου. 
                Return "F65"
            Case "O53" 'Έσοδα που αποκτώνται σε αντάλλαγμα παραχώρησης είδους προς διαφήμιση που δε βρίσκεται σε ελεύθερη πώληση, 
                Return "K53"
            Case "Ξ01" 'Άλλα έσοδα. 
                Return "R01"
            Case "Ξ17" 'Άλλα έσοδα. 
                Return "R17"
            Case "Ξ18" 'Άλλα έσοδα. 
                Return "R18"
            Case "Ξ19" 'Άλλα έσοδα. 
                Return "R19"
            Case "Ξ20" 'Άλλα έσοδα. 
                Return "R20"
            Case "Ξ21" 'Άλλα έσοδα. 
                Return "R21"
            Case "Ξ22" 'Άλλα έσοδα. 
                Return "R22"
            Case "Ξ23" 'Άλλα έσοδα. 
                Return "R23"
            Case "Ξ24" 'Άλλα έσοδα. 
                Return "R24"
            ' Ξ25 and Ξ26 give an empty result even though the Ξ codes around them map to R plus
            ' the same digits.
            Case "Ξ26" 'Άλλα έσοδα. 
                Return ""
            Case "Ξ25" 'Άλλα έσοδα. 
                Return ""
            Case "Ξ30" 'Άλλα έσοδα. 
                Return "R30"
            Case "Ξ31" 'Άλλα έσοδα. 
                Return "R31"
            Case "Ξ32" 'Άλλα έσοδα. 
                Return "R32"
            Case "Ξ33" 'Άλλα έσοδα. 
                Return "R33"
            Case "Ξ34" 'Άλλα έσοδα. 
                Return "R34"
            Case "Ξ35" 'Άλλα έσοδα. 
                Return "R35"
            Case "Ξ36" 'Άλλα έσοδα. 
                Return "R36"
            Case "Ξ37" 'Άλλα έσοδα. 
                Return "R37"
            Case "Ξ38" 'Άλλα έσοδα. 
                Return "R38"
            Case "Ξ39" 'Άλλα έσοδα. 
                Return "R39"
            Case "Ξ40" 'Άλλα έσοδα. 
                Return "R40"
            Case "Ξ41" 'Άλλα έσοδα.
                Return "R41"
            Case "Ξ42" 'Άλλα έσοδα. 
                Return "R42"
            Case "Ξ43" 'Άλλα έσοδα. 
                Return "R43"
            Case "Ξ44" 'Άλλα έσοδα. 
                Return "R44"
            Case "Ξ45" 'Άλλα έσοδα. 
                Return "R45"
            Case "Ξ46" 'Άλλα έσοδα. 
                Return "R46"
            Case "Ξ47" 'Άλλα έσοδα. 
                Return "R47"
            Case "Ξ48" 'Άλλα έσοδα. 
                Return "R48"
            Case "Φ76" 'Οργανισμού Επιχείρησης Τουρισμού και Θεωρήσεις διαβατηρίου, 
                Return "B17"
            Case "Φ77" 'Φόροι και Παρακρατήσεις σε ποσό 
                Return "B18"
            Case "Φ78" 'Φόρος κατανάλωσης για νέα οχήματα 
                Return "B19"
            Case "Φ79" 'Φορολογία ακίνητης περιουσίας 
                Return ""
            Case "Φ91" 'Λήψη κεφαλαίου με υποσχετική επιστολή – Τράπεζα της Ελλάδος. 
                Return "X23"
            Case "O49" 'Έσοδα που αποκτώνται σε αντάλλαγμα χρησιμοποίησης αυτοκινήτου. 
                Return "V01"
            Case "O50" 'Έσοδα που αποκτώνται σε αντάλλαγμα δαπάνης ενοικίασης αυτοκινήτου. 
                Return "V02"
            Case "O51" 'Έσοδα που αποκτώνται σε αντάλλαγμα δαπάνης μηνιαίας μίσθωσης οχήματος leasing. 
                Return "V03"
            Case "O52" 'Έσοδα που αποκτώνται σε αντάλλαγμα δαπάνης υποχρεωτικής ασφάλισης και πάγιας εισφοράς αυτοκινήτου. 
                Return "V04"
            Case "Φ71" 'Οργανισμό Απασχόλησης Εργατικού Δυναμικού (ΟΑΕΔ)( 
                Return "V05"
            Case "Φ72" 'Ταμείο Νομικών 
                Return "V06"
            Case "Φ73" 'Επικουρικό Ταμείο Φαρμακοποιών 
                Return "V07"
            Case "Φ89" 'Λοιπών ταμείων και κλάδων ασφάλισης και σε λοιπά πρόσωπα. 
                Return "V08"
            Case "Φ96" 'Εισφορές εργαζομένου σύμφωνα με το Ν.1846/1951. 
                Return "V13"
            Case "Φ97" 'Εισφορά αποζημίωσης με κεφαλαιοποίηση βάσει Ν.584/1977. 
                Return "V14"
            Case "Φ98" 'Εισφορά εργαζομένου σύμφωνα με εργοδοτικές σύμβασεις 
                Return "V15"
            Case "Φ99" 'Λοιπές εισφορές (ΟΠΑΔ, ΤΕΑΔΥ) 
                Return "V16"
            Case "Φ85" 'Εισφορές σε ΤΣΕ. 
                Return "V17"
            Case "Φ86" 'Εισφορές σε Ασφαλιστικά Ταμεία συμπληρωματικής ασφάλισης εργαζομένων και Ταμείο Αποζημίωσης 
                Return "V18"
            Case "Φ87" 'Ασφαλιστικές εισφορές ΤΑΝ, ΕΝ. ΤΕ. Π. και ΕΤΕΑ 
                Return "V19"
            Case "Φ75" 'Συντάξεις Δημοσίου, Ταμείων Υποχρεωτικής Ασφάλισης. 
                Return "V20"
            Case "Φ80" 'Αμοιβές φυσικού ή ιστορικού προσώπου από τυχερά παίγνια 
                Return "S30"
            Case "Φ82" 'Αμοιβές από δράσεις παροχής υπηρεσιών κυρίως στο επιχειρηματικό κοινό και από τυχερά παίγνια. 
                Return "S48"
            Case "Φ81" 'Αμοιβές από σεμινάρια που διοργανώνονται από επιχειρήσεις επαγγελματικής εκπαίδευσης και κατάρτισης επιχειρήσεων. 
                Return "S31"
            Case "Φ88" 'Αμοιβές νομοθετικών αντιπροσώπων Βουλής των Ελλήνων, Ευρωβουλής. 
                Return "E06"
            Case "Φ05" 'Τόκοι καταθέσεων, καταθέσεων ταμιευτηρίου, χρεωγράφων και ομολόγων του Εσωτερικού. (Χ.Α.Α.). 
                Return "E09"
            Case "Π01" 'Κρατήσεις στο μισθωτό υπέρ τρίτων "EFKA" 
                Return "U01"
            Case "Π02" 'Κρατήσεις στο μισθωτό υπέρ τρίτων "ΤΣΑΥ" ή άλλο ταμείο κύριας ασφάλισης. 
                Return "U02"
            Case "Π03" 'Κρατήσεις στο μισθωτό υπέρ τρίτων επαγγελματικές εισφορές που μεταφέρονται σε ταμείο 
                Return "U03"
            Case "Π04" 'Κρατήσεις στο μισθωτό υπέρ τρίτων συνδικαλιστικές εισφορές. 
                Return "U04"
            Case "Π05" 'Κρατήσεις στο μισθωτό υπέρ τρίτων δικαστικοί επιμελητές και συμβολαιογράφοι 
                Return "U05"
            Case "Π06" 'Κρατήσεις στο μισθωτό υπέρ τρίτων λοιπές (π.χ. συγκεκριμένα ποσά στις τράπεζες). 
                Return "U06"
            Case "Π07" 'Κρατήσεις στο μισθωτό υπέρ τρίτων λογιστές δημόσιο ταμείο. 
                Return "U07"
            Case "Π08" 'Κρατήσεις στο μισθωτό υπέρ τρίτων ΕΝΦΙΑ. 
                Return "U08"
            Case "Π09" 'Κρατήσεις στο μισθωτό υπέρ τρίτων ασφάλιστρα. 
                Return "U09"
            Case "Π10" 'Κρατήσεις στο μισθωτό υπέρ τρίτων. 
                Return "U10"
            ' These whole ranges have no counterpart and give an empty result, just like the
            ' single unmapped codes below.
            Case "O01", "O02", "O03", "O04", "O05", "O06", "O07", "O08", "O09", "O10"
                Return "" ' KΑΜΙΑ ΑΝΤΙΣΤΟΙΧΙΣΗ 
            Case "Α01", "Α02", "Α03", "Α04", "Α05", "Α06", "Α07", "Α08", "Α09", "Α10"
                Return "" ' KΑΜΙΑ ΑΝΤΙΣΤΟΙΧΙΣΗ 
            Case "Ι01"
                Return "S18" 'Έσοδα από εκτέλεση μεμονωμένων έργων που λαμβάνονται από τον εργολήπτη υπεργολάβου.
            Case "Γ01"
                Return "" 'Δεν υπάρχει αντιστοίχηση με πεδία που υπάρχει  τύπος κίνησης Δωρεά, Προίκα κ.λ.π 
            Case "Φ83"
                Return "" 'Δεν υπάρχει αντιστοίχηση με πεδία που υπάρχει  τύπος κίνησης Δωρεά, Προίκα κ.λ.π 
            Case "Φ92"
                Return "" 'Δεν υπάρχει αντιστοίχηση με πεδία που υπάρχει  τύπος κίνησης Δωρεά, Προίκα κ.λ.π 
            Case "Φ93"
                Return "" 'Δεν υπάρχει αντιστοίχηση με πεδία που υπάρχει  τύπος κίνησης Δωρεά, Προίκα κ.λ.π 
            ' An unlisted code passes through as the joined text. If both parts are empty, the
            ' result is also empty and cannot be told apart from a code that has no counterpart.
            Case Else
                Return CodeALL

        End Select
    End Function

#End Region


End Class
