' Fills selection lists on this form and on two other forms with fixed entries, then assigns a
' large set of shared message strings either Croatian or English text depending on the value of
' SettingsStore.cc. Every list is cleared before it is refilled, so the routine can run repeatedly
' without duplicating entries. The lists are filled first and the message fields are assigned
' afterwards. None of the message fields added as list entries is assigned in this routine, so
' those lists receive whatever the fields hold at the moment of the call. Code that reads the
' assigned message fields sees the language chosen by the most recent call.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole effect is on list contents and on message
    ''' fields outside the method, so its results are visible only through those lists and fields.
    ''' </summary>
    Public Sub initLanguage()

        ' Lists here hold two kinds of entry side by side: objects built from a pair of strings,
        ' and plain message fields. A ComboBox stores its items as objects, which is what allows
        ' the mix.
        Me.SelectionComboBox.Items.Clear()
        Me.SelectionComboBox.Items.Add(New locItem("230", "VA-0"))
        ' teretnoDizalo_msg and the following field are not set anywhere in this routine, so the
        ' entries become their values at call time rather than a text picked by the language block
        ' below.
        Me.SelectionComboBox.Items.Add(teretnoDizalo_msg)
        Me.SelectionComboBox.Items.Add(osobnoTeretnoDizalo_msg)

        ' Position 0 is always the fixed pair and position 1 the message field, whatever language
        ' is active.
        Me.GetOptionCombo28.Items.Clear()
        Me.GetOptionCombo28.Items.Add(New locItem("IPR", "Hidraulično_dizalo"))
        Me.GetOptionCombo28.Items.Add(hidraulicnoDizalo_msg)

        Me.GetOptionCombo27.Items.Clear()
        ' All four entries come from message fields, so the list's contents depend entirely on
        ' what those fields hold when this runs.
        Me.GetOptionCombo27.Items.Add(reduktorski_msg)
        Me.GetOptionCombo27.Items.Add(bezreduktorski_msg)
        Me.GetOptionCombo27.Items.Add(direktni_msg)
        Me.GetOptionCombo27.Items.Add(indirektni_msg)

        Me.GetComboBox16.Items.Clear()
        ' GetComboBox16 and GetOptionCombo20 receive the same six fields in the same order, so a
        ' given index names the same entry in both lists, for example index 2 is
        ' naDnuVoznogOkna_msg in each.
        Me.GetComboBox16.Items.Add(uVoznomOknuNaNosacu_msg)
        Me.GetComboBox16.Items.Add(uVoznomOknuNaVodilicama_msg)
        Me.GetComboBox16.Items.Add(naDnuVoznogOkna_msg)
        Me.GetComboBox16.Items.Add(uStrojarniciIznadVoznogOkna_msg)
        Me.GetComboBox16.Items.Add(uStrojarniciIspodVoznogOkna_msg)
        Me.GetComboBox16.Items.Add(uStrojarniciPoredVoznogOkna_msg)

        Me.GetOptionCombo20.Items.Clear()
        Me.GetOptionCombo20.Items.Add(uVoznomOknuNaNosacu_msg)
        Me.GetOptionCombo20.Items.Add(uVoznomOknuNaVodilicama_msg)
        Me.GetOptionCombo20.Items.Add(naDnuVoznogOkna_msg)
        Me.GetOptionCombo20.Items.Add(uStrojarniciIznadVoznogOkna_msg)
        Me.GetOptionCombo20.Items.Add(uStrojarniciIspodVoznogOkna_msg)
        Me.GetOptionCombo20.Items.Add(uStrojarniciPoredVoznogOkna_msg)

        ' SelectorTwo, SelectorThree and the two lists on izracunVodilice_Form all get the same
        ' two pairs, so in each of the four lists index 0 carries "1" and index 1 carries "2".
        Me.SelectorTwo.Items.Clear()
        Me.SelectorTwo.Items.Add(New locItem("1", "X:1"))
        Me.SelectorTwo.Items.Add(New locItem("2", "X:2"))

        Me.SelectorThree.Items.Clear()
        Me.SelectorThree.Items.Add(New locItem("1", "X:1"))
        Me.SelectorThree.Items.Add(New locItem("2", "X:2"))

        ' The With block reaches into izracunVodilice_Form, so running this routine also empties
        ' and refills that form's two lists, which clears any selection made there.
        With izracunVodilice_Form
            .GetUnitCombo.Items.Clear()
            .GetUnitCombo.Items.Add(New locItem("1", "X:1"))
            .GetUnitCombo.Items.Add(New locItem("2", "X:2"))

            .GetSectionCombo.Items.Clear()
            .GetSectionCombo.Items.Add(New locItem("1", "X:1"))
            .GetSectionCombo.Items.Add(New locItem("2", "X:2"))
        End With

        Me.GetDataComboBox01.Items.Clear()
        ' In each pair the first string is the decimal form of the second: "4.25" for "4 1/4",
        ' "4.5" for "4 1/2", "4.75" for "4 3/4". The first can be parsed directly as a number; the
        ' fractional text cannot.
        Me.GetDataComboBox01.Items.Add(New locItem("4.25", "4 1/4"))
        Me.GetDataComboBox01.Items.Add(New locItem("4.5", "4 1/2"))
        Me.GetDataComboBox01.Items.Add(New locItem("4.75", "4 3/4"))

        ' Same three pairs, in the same order, as the list just above, so both lists map an index
        ' to the same value.
        Me.GetDataComboBox02.Items.Clear()
        Me.GetDataComboBox02.Items.Add(New locItem("4.25", "4 1/4"))
        Me.GetDataComboBox02.Items.Add(New locItem("4.5", "4 1/2"))
        Me.GetDataComboBox02.Items.Add(New locItem("4.75", "4 3/4"))

        Me.FirstComboBox.Items.Clear()
        ' Both strings of each entry come from StringTable.GetText by numeric key, looked up at
        ' the moment this runs.
        Me.FirstComboBox.Items.Add(New locItem(StringTable.GetText(-457177263), StringTable.GetText(-457177170)))
        Me.FirstComboBox.Items.Add(New locItem(StringTable.GetText(-457177190), StringTable.GetText(-457177097)))

        Me.GetComboBox01.Items.Clear()
        ' Built from the identical four keys as FirstComboBox, so the two lists hold matching
        ' entries at matching positions.
        Me.GetComboBox01.Items.Add(New locItem(StringTable.GetText(-457177263), StringTable.GetText(-457177170)))
        Me.GetComboBox01.Items.Add(New locItem(StringTable.GetText(-457177190), StringTable.GetText(-457177097)))

        Me.SecondComboBox.Items.Clear()
        ' Five entries from message fields; GetComboBox41 below repeats the same five in the same
        ' order. None of these fields is assigned in the language block, so their text here does
        ' not follow SettingsStore.cc within this routine.
        Me.SecondComboBox.Items.Add(sTrenutnimDjelovanjem_msg)
        Me.SecondComboBox.Items.Add(sPostupnimDjelovanjem_msg)
        Me.SecondComboBox.Items.Add(sTrenutnimDjelovanjemIValjkom_msg)
        Me.SecondComboBox.Items.Add(sTrenutnimDjelovanjemIPrigusenjem_msg)
        Me.SecondComboBox.Items.Add(protulomniVentil_msg)

        Me.GetComboBox41.Items.Clear()
        Me.GetComboBox41.Items.Add(sTrenutnimDjelovanjem_msg)
        Me.GetComboBox41.Items.Add(sPostupnimDjelovanjem_msg)
        Me.GetComboBox41.Items.Add(sTrenutnimDjelovanjemIValjkom_msg)
        Me.GetComboBox41.Items.Add(sTrenutnimDjelovanjemIPrigusenjem_msg)
        Me.GetComboBox41.Items.Add(protulomniVentil_msg)

        Me.DataComboBox1.Items.Clear()
        ' Labels and first strings differ: position 0 carries "1" and position 1 carries "2".
        Me.DataComboBox1.Items.Add(New locItem("1", "❶"))
        Me.DataComboBox1.Items.Add(New locItem("2", "❷"))

        Me.GetComboBox42.Items.Clear()
        Me.GetComboBox42.Items.Add(New locItem("1", "❶"))
        Me.GetComboBox42.Items.Add(New locItem("0", "❷"))

        ' The With block reaches into energetskaUcinkovitost_Form, so its usage list is reset
        ' whenever this routine runs.
        With energetskaUcinkovitost_Form
            .GetUsageCategoryComboBox.Items.Clear()
            ' Both strings of every entry are equal, "0" through "4", so position and value
            ' coincide: index 3 holds "3".
            .GetUsageCategoryComboBox.Items.Add(New locItem("0", "0"))
            .GetUsageCategoryComboBox.Items.Add(New locItem("1", "1"))
            .GetUsageCategoryComboBox.Items.Add(New locItem("2", "2"))
            .GetUsageCategoryComboBox.Items.Add(New locItem("3", "3"))
            .GetUsageCategoryComboBox.Items.Add(New locItem("4", "4"))
        End With

        ' Only the values "hr" and "ba" select the Croatian texts; any other value of
        ' SettingsStore.cc takes the English branch. Or evaluates both comparisons, which costs
        ' nothing here because each only reads a field.
        If SettingsStore.cc = "hr" Or SettingsStore.cc = "ba" Then
            ' Both branches assign the same set of message fields in the same order, so whichever
            ' branch runs, every field in the set is overwritten and no text from an earlier call
            ' in the other language is left behind.
            baremJedanUlaz_msg = "barem jedan ulaz mora biti validan"

            izaberi_msg = "Izaberi"
            stampacNePodrzavaA4_msg = "upravljački program pisača ne podržava format papira A4"
            ' The quoted path inside this text is plain string content; it is not looked up or
            ' validated here.
            pregledPrijeIspisa_msg = "Pregledajte dizalo iz ugla 'Elementi / podaci o dizalu / pregled prije ispisa'"
            yes_msg = "Da"
            no_msg = "Ne"
            namjenaGradevineNaziv_msg = "Ime objekta ili građevine"
            stranica_msg = "Stranica"
            klasaEnergetske_msg = "Energetska učinkovitost"
            ' The two report title lines are held in separate fields, so whatever prints them
            ' decides how they are laid out.
            naslovReport_red1_msg = "RALDEVAN FORUMIS SL - IZVJEŠTAJ ZA IZRAČUN ENERGETSKE UČINKOVITOSTI DIZALA"
            naslovReport_red2_msg = "U skladu s normama i standardima EN81-20 / EN81-50, EN22201, Pravilnikom i Direktivom u vezi sa liftovima"
            nadlezniStandard_msg = "FORUMIS - Izvješće o energetskoj učinkovitosti sukladno zakonskim normama"

            podaciODizalu_msg = "Podaci o dizalu"
            izracuniIKontrole_msg = "Izračuni i kontrole"
            ostaliPodaciODizalu_msg = "Ostali podaci o dizalu"
            ostaliPodaciODizaluNaslov64_msg = "Ostali podaci o dizalu - klasa II-IV"

            energetskiCertifikat_msg = "Certifikat o energetskoj učinkovitosti"
            energetskiCertifikatPremaStandardu_msg = "Izvještaj prema EN 81/1"

            ugraditelj_msg = "Ugraditelj/Servisna firma"
            adresaIGrad_msg = "Adresa i ime grada"
            vrstaINamjenaDizala_msg = "Vrsta i namjena dizala"
            nazivnaNosivost_msg = "Nazivna nosivost"

            nazivnaBrzina_msg = "Nazivna brzina"

            brojRadnihDanaGodisnje_msg = "Nazivni broj radnih sati godišnje"
            ' vbNewLine splits this text into two lines: a caption followed by a model line.
            potrosnjaSnageUMirovanju_msg = "Potrošnja snage u režimu mirovanja" & vbNewLine & "Pasmine: Ikarus sinhroni / asinhroni motor, nehermetizirani Bayrev asinhroni motor"
            specificnaPotrosnjaEnergije_msg = "Specifična potrošnja energije po prevezenoj osobi / Čeličnoj podlozi kotača"

            nazivnaGodisnjaPotrosnja_msg = "Nazivna godišnja potrošnja električne energije prema brojilima"
            kategorijaUporabe_msg = "Kategorija namjene"
            datum_msg = "Datum"

            ' The & _ continuations join a heading and five class descriptions, A to E, into one
            ' string, with vbNewLine before each description so every class lands on its own line.
            usporedbaKlase_msg = "USPOREDBA KLASA UČINKOVITOSTI:" & vbNewLine & "Klasa efikasnosti A: Najbolji (specifična potrošnja 50% unutar posebnih karakterističnih promatranog objekta)" & vbNewLine & _
                "Klasa djelotvornosti B: Bolji (specifična potrošnja 10% ispod maloprodajnog prosjeka za objekt)" & vbNewLine & _
                "Klasa dijeljenja C: Medijan (specifična potrošnja približava se objektu referentnog prosjeka na malom)" & vbNewLine & _
                "Klasa učinovitosti D: Lošije (specifična potrošnja 10% iznad maloprodajnog prosjeka za promatrani objekt)" & vbNewLine & _
                "Klasa učinkovitosti E: Najlošije (50% potrošnja iznad maloprodajnog prosjeka za promatrani objekt)"

            ' This long sentence is one line with no embedded breaks; any wrapping is left to
            ' whatever displays it.
            ostatakReportaPunaVerzija_msg = "Sljedeće informacije zatražene su prema Direktivi 2012/27 / EU glede energetske iskoristivosti. Molimo Vas ispunite sve podatke koje znate. Ako je to moguće, bit će vam dodijeljen energetski certifikat."
            naziv_msg = "Naziv"
            vrijednost_msg = "Vrijednost"
            jedinica_msg = "Jed. mjera"
            usporedba_msg = "Usporedba"

            smjestajKlipaPostavljenSaStrane_msg = "smještaj klipa postavljen sa strane"

            stampacNijeInstaliran_msg = "pisač nije instaliran"

            ' The three parts are joined with vbNewLine, giving a three-line notice.
            demoVerzijaNapomena_msg = "Nadograditi ili registrirajte ovu aplikaciju!" & vbNewLine & _
                "U 'Free' modu ne možete izvršiti istraživanje." & vbNewLine & _
                "U 'Economy' modu nema mnogih podataka i mogu se istražiti samo za** 30 dana! ******"

            ' Doubled vbNewLine leaves a blank line between the heading and each following item.
            demoVremensko1_msg = "1. verzija 'Free' --------------------------------------------------------------------------------------------------------------------------------------------" & vbNewLine & vbNewLine & _
                "Ne može se spremiti niti učitati projekt! " & vbNewLine & vbNewLine & _
                "Proračun se ne može izvesti!"

            ' Same doubled-break layout as the previous message: a heading line, then two items
            ' each preceded by a blank line.
            demoVremensko2_msg = "2. verzija 'Economy' & 3. verzija 'Professional' --------------------------------------------------------------------------------------------" & vbNewLine & vbNewLine & _
                "* Maksimalni broj postaja moguć je samo za  i ne može se promijeniti. " & vbNewLine & vbNewLine & _
                "** Maksimalni broj proračuna je 30!"

            demoVremenskoIsteklo_msg = "Broj dana je premašen ili je vremenski izračun istekao !"
            ' The doubled break separates the status sentence from the instruction that follows
            ' it.
            demoNeregistriranaAplikacija_msg = "Neregistrirana aplikacija je upravo istekla! Sustav više ne radi." & vbNewLine & vbNewLine & _
                "Registrirati ili okrenite računalo da produži FORUMIS Free Version!"
            demoBrojPostajaOgranicen_msg = "Za Economy i Basic verziju granična vrijednost broja stajališta je mogla biti postavljena <10"
            demoIzabraniFaktorOvjesaNijePodrzan_msg = "Odabrani faktori ovjesa nisu podržani!"
            demoPojedinacniIzracuniNisuPodrzani_msg = "Pojedinačni izračuni nisu podržani!"
            demoIzracunEnergetskeNijeDostupan_msg = "Izvješće o energetskoj učinkovitosti nije dostupan u DEMO verziji programa. Potražite dodatne informacije na www.liftsoftware-vendor.example"
            hwchangedetected_msg = "PRIJE PONOVNA REGISTRACIJE INFORMACIJU"
            onlyoneinstance_msg = "Moguće je istovremeno voditi samo jedan projekt."
            naslov_msg = "Naslov"
            noviProjekt_msg = "NOVI_PROJEKT"
            licencaNijePrihvacena_msg = "Licenca nije prihvaćena. Program se zatvara."
            demoSpremanjeCitanjeProjektaNijeDostupno_msg = "Demo program ne podržava spremanje/čitanje projekata."

        Else
            ' English counterparts of the Croatian texts above, field for field.
            baremJedanUlaz_msg = "at least one single input"

            izaberi_msg = "Select"
            stampacNePodrzavaA4_msg = "paper format A4 is not supported by the printer driver"
            ' The closing quotation mark is appended with ChrW instead of being typed inside the
            ' literal.
            pregledPrijeIspisa_msg = "Foresee lift in „Elements / Lift data / Preview before printing" & ChrW(&H201C)
            yes_msg = "Yes"
            no_msg = "No"
            namjenaGradevineNaziv_msg = "Name of the building"
            stranica_msg = "Page"
            klasaEnergetske_msg = "Energy efficiency class"
            naslovReport_red1_msg = "Raldevan FORUMIS SL – REPORT ENERGY EFFICIENCY OF LIFTS"
            naslovReport_red2_msg = "according to EN81-20 / EN81-50 Directive and Ordinance about requirements for lifts"
            nadlezniStandard_msg = "FORUMIS – Energy rated efficiency in accordance with the legal norms"

            podaciODizalu_msg = "Lift data"
            izracuniIKontrole_msg = "Ergebnisse und Kontrollen"
            ostaliPodaciODizalu_msg = "Other lift data"
            ostaliPodaciODizaluNaslov64_msg = "Other lift data - class II-IV"

            energetskiCertifikat_msg = "Energy label"
            energetskiCertifikatPremaStandardu_msg = "Report according to EN 81/1"

            ugraditelj_msg = "Assembler / Service company"
            adresaIGrad_msg = "Address and name of city"
            vrstaINamjenaDizala_msg = "Type and purpose of lift"
            nazivnaNosivost_msg = "Nom. load capability"

            nazivnaBrzina_msg = "Nominal speed"

            brojRadnihDanaGodisnje_msg = "Nominal operation hours annually"
            ' As in the Croatian text, vbNewLine separates the caption from the model line.
            potrosnjaSnageUMirovanju_msg = "Stand - by power consumption" & vbNewLine & "Model: Ikarus Synchronous / Asynchronous motor, Non-hermetic Bayrev Asynchronous motor"
            specificnaPotrosnjaEnergije_msg = "Specific energy consumption per kg car weight"

            nazivnaGodisnjaPotrosnja_msg = "Nominal annual electric power consumption according to electricity meter (kWh/an)"
            kategorijaUporabe_msg = "Usage category"
            datum_msg = "Datum"

            ' Same layout as the Croatian comparison: one heading line, then five class lines from
            ' A to E, each preceded by vbNewLine.
            usporedbaKlase_msg = "ENERGY CLASS USAGE COMPARISON:" & vbNewLine & "Energy class A: Best (specific consumption at least 50% below the best market reference)" & vbNewLine & _
                "Energy class B: Very good (specific consumption at least 10% below the market average)" & vbNewLine & _
                "Energy class C: Medium (specific consumption approximately equal to market average reference)" & vbNewLine & _
                "Energy Class D: Bad (specific consumption at least 10% above the market average)" & vbNewLine & _
                "Energy class E: Worst (specific consumption at least 50% above the market average)"

            ostatakReportaPunaVerzija_msg = "The following information is requested according to Directive 2012/27/EU related to energy efficiency please complete all the information you know. Wherever possible, you will be assigned certification."
            naziv_msg = "Name"
            vrijednost_msg = "Value"
            jedinica_msg = "Unit"
            usporedba_msg = "Comparison"

            smjestajKlipaPostavljenSaStrane_msg = "Placing piston to another location than the drive unit"

            stampacNijeInstaliran_msg = "no printer is installed"

            demoVerzijaNapomena_msg = "Upgrade or register application!" & vbNewLine & _
                "In 'Free' mode you cannot perform any calculation." & vbNewLine & _
                "In 'Economy' mode does not have many functions and can be only calculated for 30 days!"

            ' The run of dashes pads the heading line, and the doubled vbNewLine puts a blank line
            ' before each of the two items.
            demoVremensko1_msg = "1. version 'Free' --------------------------------------------------------------------------------------------------------------------------------------------------" & vbNewLine & vbNewLine & _
                "* Store/load is disabled" & vbNewLine & vbNewLine & _
                "* Calculations Inhibited"

            ' This text has one limitation line after the heading, where the Croatian version of
            ' the same field has two.
            demoVremensko2_msg = "2. version 'Economy'" & vbNewLine & vbNewLine & _
                "* The number of levels is limited to 10"

            demoVremenskoIsteklo_msg = "Number of days has been exceeded or calculation time has expired!"
            ' Two parts separated by a blank line, matching the layout of the Croatian text of the
            ' same field.
            demoNeregistriranaAplikacija_msg = "Unregistered application is just expired! System does not work anymore." & vbNewLine & vbNewLine & _
                "Register or turn off your computer to extend Forumis Program!"
            demoBrojPostajaOgranicen_msg = "For Economy and Basic version, limit value of the number of stops could be set <10"
            demoIzabraniFaktorOvjesaNijePodrzan_msg = "Selected suspension factors are not supported!"
            demoPojedinacniIzracuniNisuPodrzani_msg = "Individual calculations are not supported!"
            demoIzracunEnergetskeNijeDostupan_msg = "Energy report is not available in demo version of the programm. For additional information please visit our webside at www.liftsoftware-vendor.example"
            hwchangedetected_msg = "PLEASE INFORM AGAIN BEFORE REGISTRATION"
            onlyoneinstance_msg = "It is possible to keep only one project in the same time."
            naslov_msg = "Naslov"
            noviProjekt_msg = "NEW_PROJECT"
            licencaNijePrihvacena_msg = "License is not accepted. Exiting program."
            ' The last assignment of the English branch; after it, every field in the set holds
            ' English text until the routine runs again with "hr" or "ba".
            demoSpremanjeCitanjeProjektaNijeDostupno_msg = "Demo program does not support saving/loading projects."

        End If

    End Sub

End Class
