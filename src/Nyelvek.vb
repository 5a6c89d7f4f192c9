Imports System.IO
Imports System.IO.Ports

''' <summary>
''' A VB Module keeps one copy of its fields for the whole program, reachable without qualification.
''' Alapbeállítások writes the three arrays, and Mondatbetöltő only reads them and copies text and
''' tooltips onto frmLiftCom and frmJelszó, so the first must run before the second.
''' </summary>
Module Nyelvek
    ''' <summary>
    ''' Holds the current language index: 0 to 3, matching the first index of Kulcsszavak, Mondatok
    ''' and Programnév. Being a Byte, it cannot go negative, but 4 to 255 are accepted here and
    ''' would fail on the first array lookup.
    ''' </summary>
    Public Nyelv As Byte  '0Magyar;1Angol;2Német;3Francia
    ''' <summary>
    ''' In VB the bounds are inclusive, so this is 4 rows by 121 columns. Alapbeállítások fills only
    ''' rows 0 and 1, at indices 0..73 and 90..100. Every other slot stays Nothing.
    ''' </summary>
    Public Kulcsszavak(3, 120) As String
    ''' <summary>
    ''' This is 4 rows by 351 columns. Row 0 is filled at 0..248 and 300..303, and row 1 at 0..248,
    ''' 300 and 301. Every other slot, including all of rows 2 and 3, stays Nothing.
    ''' </summary>
    Public Mondatok(3, 350) As String

    ''' <summary>
    ''' One window title per language. Unlike the two tables above, all four slots are filled, so
    ''' this is the only array that can be read safely for Nyelv 2 and 3.
    ''' </summary>
    Public Programnév(3) As String


    ''' <summary>
    ''' Fills the language tables with fixed literals. Running it again gives the same contents. It
    ''' must run before Mondatbetöltő, because until then every table slot is Nothing. The parameter
    ''' hides the module-level Nyelv, but nothing below reads it: both language rows are always
    ''' filled whatever value is passed.
    ''' </summary>
    Sub Alapbeállítások(ByVal Nyelv As Byte)
        ' Mondatbetöltő puts this text in the main window's title bar, so the title is also the
        ' only visible sign of the version string.
        Programnév(0) = "LiftCom-PC.hu   v20.2"
        ' Entries 1..3 repeat the pattern of entry 0 and differ only in the two-letter tag after
        ' the dot. A change to the version text therefore has to be made in all four literals.
        Programnév(1) = "LiftCom-PC.en   v20.2"
        Programnév(2) = "LiftCom-PC.de   v20.2"
        Programnév(3) = "LiftCom-PC.fr   v20.2"

        ' Keyword tokens. The column index is what ties a setting together across languages: index
        ' N must mean the same setting in row 0 and row 1, even where the token text differs.
        ' Adding or moving an entry in one row without doing the same in the other breaks that
        ' pairing.
        Kulcsszavak(0, 0) = ";JE:"
        ' Indices 1..5 are four numbered tokens followed by one closing token, whose letter is E
        ' in this row. The same four-plus-one shape recurs at 6..10, 11..15, 24..28, 34..38 and
        ' 39..43. The group at 52..56 has L as its fifth letter.
        Kulcsszavak(0, 1) = ";S1:"
        Kulcsszavak(0, 2) = ";S2:"
        Kulcsszavak(0, 3) = ";S3:"
        Kulcsszavak(0, 4) = ";S4:"
        Kulcsszavak(0, 5) = ";SE:"
        Kulcsszavak(0, 6) = ";T1:"
        Kulcsszavak(0, 7) = ";T2:"
        Kulcsszavak(0, 8) = ";T3:"
        Kulcsszavak(0, 9) = ";T4:"
        Kulcsszavak(0, 10) = ";TE:"
        Kulcsszavak(0, 11) = ";M1:"
        Kulcsszavak(0, 12) = ";M2:"
        Kulcsszavak(0, 13) = ";M3:"
        Kulcsszavak(0, 14) = ";M4:"
        Kulcsszavak(0, 15) = ";ME:"
        Kulcsszavak(0, 16) = ";US:"
        Kulcsszavak(0, 17) = ";HT:"
        Kulcsszavak(0, 18) = ";HS:"
        Kulcsszavak(0, 19) = ";RE:"
        ' V1..V3 at 20..22 form a run of three, and 23 follows with a different pair of letters.
        ' The same three-step runs appear at 63..65 and 67..69, each followed by a two-letter
        ' token at 66 and 70.
        Kulcsszavak(0, 20) = ";V1:"
        Kulcsszavak(0, 21) = ";V2:"
        Kulcsszavak(0, 22) = ";V3:"
        Kulcsszavak(0, 23) = ";HA:"
        ' Entries 24..29 are three characters long with no trailing colon, unlike the
        ' four-character ";XX:" form used almost everywhere else. Keep the exact form when
        ' editing, since the strings differ in length.
        Kulcsszavak(0, 24) = ";P1"
        Kulcsszavak(0, 25) = ";P2"
        Kulcsszavak(0, 26) = ";P3"
        Kulcsszavak(0, 27) = ";P4"
        Kulcsszavak(0, 28) = ";PE"
        Kulcsszavak(0, 29) = ";RT"
        Kulcsszavak(0, 30) = ";EC:"
        Kulcsszavak(0, 31) = ";FW:"
        Kulcsszavak(0, 32) = ";JS:"
        Kulcsszavak(0, 33) = ";HI:"
        Kulcsszavak(0, 34) = ";F1:"
        Kulcsszavak(0, 35) = ";F2:"
        Kulcsszavak(0, 36) = ";F3:"
        Kulcsszavak(0, 37) = ";F4:"
        Kulcsszavak(0, 38) = ";FE:"
        Kulcsszavak(0, 39) = ";E1:"
        Kulcsszavak(0, 40) = ";E2:"
        Kulcsszavak(0, 41) = ";E3:"
        Kulcsszavak(0, 42) = ";E4:"
        Kulcsszavak(0, 43) = ";EE:"
        Kulcsszavak(0, 44) = ";SS:"
        Kulcsszavak(0, 45) = ";QT:"
        Kulcsszavak(0, 46) = ";MI:"
        Kulcsszavak(0, 47) = ";EH:"
        Kulcsszavak(0, 48) = ";I2:"
        Kulcsszavak(0, 49) = ";I3:"
        Kulcsszavak(0, 50) = ";TA:"
        Kulcsszavak(0, 51) = ";UA:"
        Kulcsszavak(0, 52) = ";B1:"
        Kulcsszavak(0, 53) = ";B2:"
        Kulcsszavak(0, 54) = ";B3:"
        Kulcsszavak(0, 55) = ";B4:"
        Kulcsszavak(0, 56) = ";BL:"
        Kulcsszavak(0, 57) = ";HB:"
        Kulcsszavak(0, 58) = ";HE:"
        Kulcsszavak(0, 59) = ";PB:"
        Kulcsszavak(0, 60) = ";PT:"
        Kulcsszavak(0, 61) = ";RI:"
        ' Like 24..29, this token has no trailing colon.
        Kulcsszavak(0, 62) = ";OB"
        Kulcsszavak(0, 63) = ";Z1:"
        Kulcsszavak(0, 64) = ";Z2:"
        Kulcsszavak(0, 65) = ";Z3:"
        Kulcsszavak(0, 66) = ";OT:"
        Kulcsszavak(0, 67) = ";N1:"
        Kulcsszavak(0, 68) = ";N2:"
        Kulcsszavak(0, 69) = ";N3:"
        Kulcsszavak(0, 70) = ";OM:"
        Kulcsszavak(0, 71) = ";BI:"
        ' Entries 72 and 73 hold identical text in both rows. Slot 72 is the only token written in
        ' lower case.
        Kulcsszavak(0, 72) = ";xx:"
        Kulcsszavak(0, 73) = ";S9:"
        ' Indices 74..89 are left unset (Nothing). From 90 on, the entries are plain words rather
        ' than ";XX:" tokens.
        Kulcsszavak(0, 90) = "Nincs"
        ' Row 0's 91 holds the single letter E, the same letter that closes the four-plus-one
        ' token groups in this row. Row 1 puts P in both places.
        Kulcsszavak(0, 91) = "E"
        Kulcsszavak(0, 92) = ""
        Kulcsszavak(0, 93) = "Be"
        Kulcsszavak(0, 94) = "Ki"
        ' Here 95 and 96 are shortened forms of the words at 99 and 100 ("Riaszt" against
        ' "Riaszto", "Prefer" against "Preferalt"). A match on the start of a word would therefore
        ' hit both slots of each pair.
        Kulcsszavak(0, 95) = "Riaszt"
        Kulcsszavak(0, 96) = "Prefer"
        ' In row 0, 97 and 98 repeat the words at 93 and 94. A search by word in this row
        ' therefore cannot tell the two slots apart, whereas row 1 uses different words
        ' ("ON"/"OFF" against "IN"/"OUT").
        Kulcsszavak(0, 97) = "Be"
        Kulcsszavak(0, 98) = "Ki"
        Kulcsszavak(0, 99) = "Riaszto"
        Kulcsszavak(0, 100) = "Preferalt"

        ' Row 1 shares many tokens with row 0 (S1..S4, M1..M4, V1..V3, FW, JS, QT, EH, TA, PT, RI,
        ' OT, OM, S9 and the colon-less P1..PE, RT, OB). The rest differ, for example index 0 is
        ' ";JE:" here in row 0 and ";PW:" in row 1.
        Kulcsszavak(1, 0) = ";PW:"
        ' Row 1 keeps the four-plus-one shape of row 0 but closes each group with P instead of E:
        ' ;SP: at 5, ;PP: at 10, ;MP: at 15, ;AP: at 38 and ;EP: at 43. The colon-less ;PE at 28
        ' is the exception and matches row 0.
        Kulcsszavak(1, 1) = ";S1:"
        Kulcsszavak(1, 2) = ";S2:"
        Kulcsszavak(1, 3) = ";S3:"
        Kulcsszavak(1, 4) = ";S4:"
        Kulcsszavak(1, 5) = ";SP:"
        ' In this row ";P1:"..";P4:" at 6..9 start with the same three characters as ";P1"..";P4"
        ' at 24..27. A prefix match on the shorter token would therefore also hit the longer one.
        Kulcsszavak(1, 6) = ";P1:"
        Kulcsszavak(1, 7) = ";P2:"
        Kulcsszavak(1, 8) = ";P3:"
        Kulcsszavak(1, 9) = ";P4:"
        Kulcsszavak(1, 10) = ";PP:"
        Kulcsszavak(1, 11) = ";M1:"
        Kulcsszavak(1, 12) = ";M2:"
        Kulcsszavak(1, 13) = ";M3:"
        Kulcsszavak(1, 14) = ";M4:"
        Kulcsszavak(1, 15) = ";MP:"
        Kulcsszavak(1, 16) = ";MF:"
        Kulcsszavak(1, 17) = ";RP:"
        Kulcsszavak(1, 18) = ";RM:"
        Kulcsszavak(1, 19) = ";RO:"
        Kulcsszavak(1, 20) = ";V1:"
        Kulcsszavak(1, 21) = ";V2:"
        Kulcsszavak(1, 22) = ";V3:"
        Kulcsszavak(1, 23) = ";SV:"
        Kulcsszavak(1, 24) = ";P1"
        Kulcsszavak(1, 25) = ";P2"
        Kulcsszavak(1, 26) = ";P3"
        Kulcsszavak(1, 27) = ";P4"
        Kulcsszavak(1, 28) = ";PE"
        Kulcsszavak(1, 29) = ";RT"
        Kulcsszavak(1, 30) = ";CP:"
        Kulcsszavak(1, 31) = ";FW:"
        Kulcsszavak(1, 32) = ";JS:"
        Kulcsszavak(1, 33) = ";RR:"
        Kulcsszavak(1, 34) = ";A1:"
        Kulcsszavak(1, 35) = ";A2:"
        Kulcsszavak(1, 36) = ";A3:"
        Kulcsszavak(1, 37) = ";A4:"
        Kulcsszavak(1, 38) = ";AP:"
        Kulcsszavak(1, 39) = ";E1:"
        Kulcsszavak(1, 40) = ";E2:"
        Kulcsszavak(1, 41) = ";E3:"
        Kulcsszavak(1, 42) = ";E4:"
        Kulcsszavak(1, 43) = ";EP:"
        Kulcsszavak(1, 44) = ";PU:"
        Kulcsszavak(1, 45) = ";QT:"
        Kulcsszavak(1, 46) = ";MV:"
        Kulcsszavak(1, 47) = ";EH:"
        Kulcsszavak(1, 48) = ";I2:"
        Kulcsszavak(1, 49) = ";I3:"
        Kulcsszavak(1, 50) = ";TA:"
        Kulcsszavak(1, 51) = ";AN:"
        Kulcsszavak(1, 52) = ";I1:"
        ' In this row 52..56 run from ;I1: to ;I4: and then ;ID:. So 53 and 54 repeat the tokens
        ' already at 48 and 49, and a lookup by token text in row 1 cannot tell those slots apart.
        ' In row 0 every token in 0..73 is distinct.
        Kulcsszavak(1, 53) = ";I2:"
        Kulcsszavak(1, 54) = ";I3:"
        Kulcsszavak(1, 55) = ";I4:"
        Kulcsszavak(1, 56) = ";ID:"
        Kulcsszavak(1, 57) = ";RI:"
        Kulcsszavak(1, 58) = ";RS:"
        Kulcsszavak(1, 59) = ";PA:"
        Kulcsszavak(1, 60) = ";PT:"
        Kulcsszavak(1, 61) = ";RC:"
        Kulcsszavak(1, 62) = ";OB"
        Kulcsszavak(1, 63) = ";C1:"
        Kulcsszavak(1, 64) = ";C2:"
        Kulcsszavak(1, 65) = ";C3:"
        Kulcsszavak(1, 66) = ";OT:"
        Kulcsszavak(1, 67) = ";O1:"
        Kulcsszavak(1, 68) = ";O2:"
        Kulcsszavak(1, 69) = ";O3:"
        Kulcsszavak(1, 70) = ";OM:"
        Kulcsszavak(1, 71) = ";CT:"
        Kulcsszavak(1, 72) = ";xx:"
        Kulcsszavak(1, 73) = ";S9:"
        ' Row 1 value words, in the same slots and order as row 0 at 90..100.
        Kulcsszavak(1, 90) = "Not"
        Kulcsszavak(1, 91) = "P"
        Kulcsszavak(1, 92) = ""
        Kulcsszavak(1, 93) = "ON"
        Kulcsszavak(1, 94) = "OFF"
        Kulcsszavak(1, 95) = "Alarm"
        Kulcsszavak(1, 96) = "Preferred"
        Kulcsszavak(1, 97) = "IN"
        Kulcsszavak(1, 98) = "OUT"
        ' Unlike row 0, this row uses the same word at 95 and 99 and again at 96 and 100. In row 1
        ' it is those pairs that a search by word cannot tell apart, while 93/94 and 97/98 differ.
        Kulcsszavak(1, 99) = "Alarm"
        Kulcsszavak(1, 100) = "Preferred"

        ' Interface texts in row 0. The second index is shared with row 1 and is the only link
        ' between a caption and its control in Mondatbetöltő, so renumbering an entry means
        ' changing its use there too.
        Mondatok(0, 0) = "Hangüzenet küldés"
        ' Index 1 is an empty string in both rows, and Mondatbetöltő reads neither index 0 nor
        ' index 1.
        Mondatok(0, 1) = ""
        Mondatok(0, 2) = "Alapbeállítás"
        ' The trailing spaces in 3 and 4 are part of the captions Mondatbetöltő puts on
        ' ButLetoltes and ButFeltoltes. Row 1 pads 4..7 with trailing spaces of its own lengths,
        ' so the two rows do not match character for character.
        Mondatok(0, 3) = "Letöltés  "
        Mondatok(0, 4) = "Feltöltés  "
        Mondatok(0, 5) = "Nyomtatás"
        Mondatok(0, 6) = "Segítség bekapcsolása"
        Mondatok(0, 7) = "Segítség kikapcsolása"
        ' Entries 8..12 are the tab captions. Their leading and trailing spaces widen each tab,
        ' because a TabControl in its default size mode sizes a tab to its text. Row 1 pads with
        ' two or three spaces where row 0 uses one.
        Mondatok(0, 8) = " Indító, leállító bemenetek programozása "
        Mondatok(0, 9) = " BE/KI-meneti vonalak, relé programozása "
        Mondatok(0, 10) = " GSM "
        Mondatok(0, 11) = " Egyéb beállítások "
        Mondatok(0, 12) = " Eseménynapló "
        ' Slots 13 and 14 caption radBemenetLeállító_4 and radBemenetEletjel_5. Slots 15 and 16
        ' hold the same word for grbIndítóBemenet and GroupBox16, but they are separate slots, so
        ' editing one leaves the other unchanged.
        Mondatok(0, 13) = "Szűrés"
        Mondatok(0, 14) = "Életjel"
        Mondatok(0, 15) = "Bemenetek"
        Mondatok(0, 16) = "Bemenetek"
        Mondatok(0, 17) = "Bemeneti kontaktusok alaphelyzetben"
        ' Slot 18 captions grbÉletjel and 19 captions Label4. Slot 19 is a unit word only, with no
        ' number in it.
        Mondatok(0, 18) = "Életjel ciklusidő"
        Mondatok(0, 19) = "óra"
        Mondatok(0, 20) = "Beszédkapcsolat"
        Mondatok(0, 21) = "SMS"
        Mondatok(0, 22) = "Felügyeleti központ"
        ' Entries 23..38 form four blocks of four, one block per event, each ordered voice, SMS
        ' numbers, SMS text, Contact-ID numbers. Block k and kind c sit at 23 + 4k + c. For
        ' example, the SMS text for input 4 (k = 3, c = 2) is 23 + 12 + 2 = 37. Mondatbetöltő
        ' reads none of 23..48.
        Mondatok(0, 23) = "Vészjelzéskor beszédkapcsolat létesítése az alábbi telefonszámokon:"
        Mondatok(0, 24) = "Vészhíváskor SMS üzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 25) = "A vészhíváskor küldött SMS szövege:"
        Mondatok(0, 26) = "Vészhíváskor Contact-ID üzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 27) = "A vészjelzés (mentés) végén hangüzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 28) = "A vészjelzés (mentés) végén SMS üzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 29) = "A Vészjelzés végén küldött SMS szövege:"
        Mondatok(0, 30) = "A vészjelzés (mentés) végén Contact-ID üzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 31) = "A 3-as bemenet indításakor hangüzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 32) = "A 3-as bemenet indításakor SMS üzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 33) = "A 3-as bemenet indításakor küldött SMS szövege:"
        Mondatok(0, 34) = "A 3-as bemenet indításakor Contact-ID üzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 35) = "A 4-es bemenet indításakor hangüzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 36) = "A 4-es bemenet indításakor SMS üzenet küldése az alábbi telefonszámokra:"
        Mondatok(0, 37) = "A 4-es bemenet indításakor küldött SMS szövege:"
        Mondatok(0, 38) = "A 4-es bemenet indításakor Contact-ID üzenet küldése az alábbi telefonszámokra:"
        ' Entries 39..41 are the "none" texts for the three periodic-message kinds. They follow
        ' the same voice, SMS, Contact-ID order as the sentence starts at 43, 45 and 136.
        Mondatok(0, 39) = "Nincs ciklikus 'Életjel' hangüzenet küldés"
        Mondatok(0, 40) = "Nincs 'Életjel SMS' üzenet küldés"
        Mondatok(0, 41) = "Nincs Contact-ID 'Életjel' üzenet küldés"
        Mondatok(0, 42) = "Az 'Életjel' SMS szövege:"
        ' The trailing space of 43 and the leading space of 44 keep the words apart when the two
        ' are joined around an hour count. In English, 24 gives "A periodical test message will be
        ' sent every 24 hours to the following phone no's.:". The same holds for 45 with 46, and
        ' 136 with 197.
        Mondatok(0, 43) = "Hangüzenet 'Életjel' küldés "
        Mondatok(0, 44) = " óránként az alábbi telefonszámokra:"
        Mondatok(0, 45) = "Életjel SMS üzenet küldés "
        Mondatok(0, 46) = " óránként az alábbi telefonszámokra:"
        ' Same join pattern as 43/44. In English, 12 gives "Text of periodical test message sent
        ' in every 12 hours:".
        Mondatok(0, 47) = "A(z) "
        Mondatok(0, 48) = " óránként küldött 'Életjel' SMS szövege:"
        ' Slot 49 captions GrpÜgyfélazonosító, and 217 is that box's tooltip. Slot 123 is a
        ' separate message text about the same four-character identifier.
        Mondatok(0, 49) = "Ügyfél azonosító ('A' betűt ne használjon.):"
        ' Slot 50 captions grpNyitáskód. The same box also gets tooltip 218, which it shares with
        ' cmbContactId.
        Mondatok(0, 50) = "Esemény leírása"
        ' This one string is the caption of Label5 and spells out four column headings. The runs
        ' of spaces are the only separation between them, and tooltip 225 explains the first
        ' three.
        Mondatok(0, 51) = "Esemény  Visszaáll   Státus      Kód"
        ' Slots 52..55 caption butUjBejegyzes, butRogzites, butBejegyzesTorlese and butMegse. Slot
        ' 55 is also the cancel caption of butPrefMegse and of frmJelszó.butMégse, so rewording it
        ' changes all three buttons.
        Mondatok(0, 52) = "Új bejegyzés"
        Mondatok(0, 53) = "Új bejegyzés rögzítése"
        Mondatok(0, 54) = "Bejegyzés törlése"
        Mondatok(0, 55) = "Mégse"
        ' Slots 56 with 57 and 58 with 59 pair a message text with a short title word, and
        ' Mondatbetöltő reads none of 56..61. In row 0, 61 repeats 52 exactly, while row 1's 61
        ' has a trailing space that its 52 lacks.
        Mondatok(0, 56) = "Biztos,hogy törölni kívánja a kiválasztott bejegyzést?"
        Mondatok(0, 57) = "Kérdés"
        Mondatok(0, 58) = "A listának legalább egy elemet tartalmaznia kell."
        Mondatok(0, 59) = "Üzenet"
        Mondatok(0, 60) = "A bejegyzés felkerült a listára"
        Mondatok(0, 61) = "Új bejegyzés"
        ' A single GroupBox caption that carries two headings. Only the run of spaces positions
        ' the second heading, so its place shifts with the text length and the font.
        Mondatok(0, 62) = "                      Bemenet/Kimenetek                                                                           Relé üzemmódja"
        ' A doubled quote mark is how a VB string literal holds one quote character, so 63..66
        ' display the letter or symbol between plain quote marks. These four caption GroupBox12,
        ' GroupBox19, GroupBox7 and GroupBox23, which Mondatbetöltő also fills with per-language
        ' background images.
        Mondatok(0, 63) = """PGM"" bemenet"
        Mondatok(0, 64) = """Y"" (Sárga) LED"
        Mondatok(0, 65) = """G"" (Zöld) LED"
        Mondatok(0, 66) = """¤"" (Piros) LED"
        ' Mondatbetöltő reads neither 67 nor 68. Slot 69 captions GroupBox27 and 72 captions
        ' GroupBox14, and both boxes get 230 as their tooltip. Slots 73 and 74 are not read there
        ' either.
        Mondatok(0, 67) = "A vonal típusa"
        Mondatok(0, 68) = "Állapot jelző LED"
        Mondatok(0, 69) = "Funkció"
        Mondatok(0, 70) = "Preferált telefonszámok"
        ' In this row 71 and 232 carry identical text: 71 is grpIdozites's caption and 232 is its
        ' tooltip. In row 1 the two wordings differ slightly.
        Mondatok(0, 71) = "Relé időzítés (másodperc)"
        Mondatok(0, 72) = "Relé"
        Mondatok(0, 73) = "Kimenet"
        Mondatok(0, 74) = "Bemenet"
        ' Slots 75..77 caption radReléBeKi, radReléRiasztó and radReléPreferált. They follow the
        ' same order as the three dash lines describing the relay modes in text 230.
        Mondatok(0, 75) = "Vezérlés, SMS paranccsal tartósan BE/KI kapcsolható"
        Mondatok(0, 76) = "Vészhíváskor a relé a ""Relé időzítés"" időtartamára meghúz, majd elenged."
        Mondatok(0, 77) = "Preferált telefonszámról felhívva, a beállított ideig  bekapcsol, majd kikapcsol"
        Mondatok(0, 78) = "Válasz SMS"
        ' Slots 79..83 go to butTelBeir, butTelTorol, butTelKeres, butPrefRogzites and butKeres.
        ' Slot 78 is not read by Mondatbetöltő.
        Mondatok(0, 79) = "Telefonszám hozzáadás"
        Mondatok(0, 80) = "Telefonszám törlés"
        Mondatok(0, 81) = "Telefonszám keresés"
        Mondatok(0, 82) = "Rögzítés"
        Mondatok(0, 83) = "Keres"
        ' vbCrLf puts the second sentence on its own line in the message. The English text at 84
        ' has no break.
        Mondatok(0, 84) = "Jelölje ki a listában azt a telefonszámot, amelyet törölni szeretne." & vbCrLf & "Egyszerre többet is kijelölhet."
        ' Slots 84..87 are not read by Mondatbetöltő.
        Mondatok(0, 85) = "Biztosan törölni szeretné a listából a kijelölt telefonszámot?"
        Mondatok(0, 86) = "Ez a telefonszám nincs a 'Preferált telefonszámok' listájában"
        Mondatok(0, 87) = "Preferált telefonszám keresése"
        ' Slot 88 captions butTérerőMérés. Slots 89..93 are status texts that Mondatbetöltő does
        ' not read.
        Mondatok(0, 88) = "Teszt"
        Mondatok(0, 89) = "GSM teszt"
        Mondatok(0, 90) = "Csatlakozás..."
        Mondatok(0, 91) = "Teszt folyamatban, kérem várjon..."
        Mondatok(0, 92) = "A LiftCom nincs csatlakoztatva !"
        Mondatok(0, 93) = "A LiftCom csatlakozva: Virtuális COM"
        ' Slots 94 and 95 caption Label1 and Label3. Slots 96..99 are suffixes, each beginning
        ' with a unit (% or Volt), and Mondatbetöltő does not apply any of them.
        Mondatok(0, 94) = "Térerő"
        Mondatok(0, 95) = "Feszültség"
        Mondatok(0, 96) = "% (Túl alacsony!)"
        Mondatok(0, 97) = "% (Megfelelő)"
        Mondatok(0, 98) = "Volt (Túl alacsony!)"
        Mondatok(0, 99) = "Volt (Megfelelő)"
        ' Slot 100 captions the SIMtörlés button. Slots 101..104 are further texts for the SIM
        ' deletion that Mondatbetöltő does not read.
        Mondatok(0, 100) = "Törlés"
        Mondatok(0, 101) = "Biztosan törölni kívánja a SIM kártyán lévő összes SMS-t?"
        Mondatok(0, 102) = "SIM kártya törlése"
        Mondatok(0, 103) = "Törlés előkészítés folyamatban, kérem várjon..."
        Mondatok(0, 104) = "A SIM kártyán lévő SMS-ek a LiftCom készülék újraindításakor fognak törlődni"
        ' Slot 105 captions GroupBox1, and its tooltip 233 mentions the button captioned by 88.
        ' Slot 106 captions GroupBox30, whose tooltip is 234.
        Mondatok(0, 105) = "Térerő, tápfeszültség teszt"
        Mondatok(0, 106) = "A SIM-kártyán lévő SMS-ek törlése"
        ' Slots 107..110 caption GrbHangszoro, Label2, GrbMikrofon and Label12. Tooltips 235 and
        ' 236 go on the two group boxes only, not on the labels.
        Mondatok(0, 107) = "Hangszóró"
        Mondatok(0, 108) = "Hangerő"
        Mondatok(0, 109) = "Mikrofon"
        Mondatok(0, 110) = "Érzékenység"
        ' Slots 111..115 caption GroupBox17, grbJelszó, GroupBox4, GroupBox9 and GroupBox11, whose
        ' tooltips are 241, 237, 238, 239 and 240 in that order. Slot 112 also becomes the title
        ' of frmJelszó.
        Mondatok(0, 111) = "Hívás korlátozások"
        Mondatok(0, 112) = "Jelszó"
        Mondatok(0, 113) = "Saját telefonszám"
        Mondatok(0, 114) = "Beérkező nem parancs SMS-ek továbbküldése az alábbi telefonszámokra:"
        Mondatok(0, 115) = "Élőszavas hangüzenet ismétlésszám"
        ' The vbCrLf breaks are part of the checkbox captions at 116..119 and wrap each one onto
        ' three lines. Changing the wording without keeping the breaks changes the caption's
        ' height and width.
        Mondatok(0, 116) = "Sikeres Contact-ID" & vbCrLf & "kommunikáció esetén," & vbCrLf & "az élőszavas hívások tiltása"
        Mondatok(0, 117) = "Sikeres Contact-ID" & vbCrLf & "kommunikáció esetén," & vbCrLf & "az SMS küldések tiltása"
        Mondatok(0, 118) = "Az első sikeres élőszavas" & vbCrLf & " hanghívás után, a további" & vbCrLf & "hanghívások tiltása"
        Mondatok(0, 119) = "Csak az értesítendő" & vbCrLf & "telefonszámokról fogad" & vbCrLf & "bejövő hívást"
        ' Slots 120..127 are message texts and titles that Mondatbetöltő does not read. In row 0,
        ' 125 repeats 5 and 127 repeats 2 exactly. In row 1, 127 lacks the five leading spaces of
        ' 2.
        Mondatok(0, 120) = "Jelszó megadása kötelező!"
        Mondatok(0, 121) = "Hiba"
        Mondatok(0, 122) = "Nem adta meg a készülékben lévő SIM kártya telefonszámát. Ha nem adja meg a telefonszámot, az eseménynapló bejegyzéseihez nem lesz Dátum-Időpont hozzárendelve. Megadja a telefonszámot?"
        Mondatok(0, 123) = "Nem adta meg a négy karakteres ügyfél azonosítót!"
        Mondatok(0, 124) = "Nincs mit nyomtatni.  "
        Mondatok(0, 125) = "Nyomtatás"
        Mondatok(0, 126) = "Biztos benne, hogy törölni akarja a szerkesztő összes beállítását?"
        Mondatok(0, 127) = "Alapbeállítás"
        ' Of 128..133, only 133 is read by Mondatbetöltő, and only through its OMszöveg branch.
        Mondatok(0, 128) = "Vészjelzés a LiftCom készülékről!"
        Mondatok(0, 129) = "Vészjelzés nyugtázás a LiftCom 2-es bemenetéről"
        Mondatok(0, 130) = "Jelzés a LiftCom 3-as bemenetéről."
        Mondatok(0, 131) = "Jelzés a LiftCom 4-es bemenetéről."
        Mondatok(0, 132) = "A LiftCom üzemképes"
        Mondatok(0, 133) = "A LiftCom beüzemelve."
        ' Slot 134 captions ButMegnyitas, whose tooltip is 200.
        Mondatok(0, 134) = "Megnyitás"
        ' This is a file dialog Filter string: the part before "|" is the shown description, and
        ' the part after it is the pattern actually applied. The "|" and the "*.evt" pattern must
        ' stay intact in every language, or the dialog rejects the filter or lists the wrong
        ' files.
        Mondatok(0, 135) = "LiftCom fáj (*evt)|*.evt"
        Mondatok(0, 136) = "Contact-ID 'Életjel' üzenet küldés "
        ' Slots 137..142 are three question-and-title pairs: download, upload and deleting the
        ' event log. In row 1 the title 142 repeats the question 141 word for word. In row 0, 143
        ' repeats 140, while row 1 words them differently.
        Mondatok(0, 137) = "Biztosan le kívánja tölteni a szerkesztőbe a készülék tartalmát?"
        Mondatok(0, 138) = "LiftCom letöltés"
        Mondatok(0, 139) = "Biztosan fel kívánja programozni a készüléket?"
        Mondatok(0, 140) = "LiftCom feltöltés"
        Mondatok(0, 141) = "Törölni kívánja az eseménynaplót?"
        Mondatok(0, 142) = "Eseménynapló törlése"
        Mondatok(0, 143) = "LiftCom feltöltés"
        ' Slots 144..146 are waiting texts, and in row 0 each ends with the same "kérem várjon..."
        ' tail as 91 and 103. Mondatbetöltő reads none of them.
        Mondatok(0, 144) = "LiftCom óra beállítása folyamatban, kérem várjon..."
        Mondatok(0, 145) = "Feltöltés folyamatban, kérem várjon..."
        Mondatok(0, 146) = "Letöltés folyamatban, kérem várjon..."
        ' Slots 147..183 are event-log descriptions, and Mondatbetöltő reads none of them.
        Mondatok(0, 147) = "Nem megnevezett üzenet"
        Mondatok(0, 148) = "Kommunikációs hiba történt"
        ' Slots 149..152 follow the same event order as the blocks at 23..38: alarm,
        ' acknowledgement, input 3, input 4. Slots 153..156 continue with the life signal,
        ' forwarded SMS and the two supply-voltage texts.
        Mondatok(0, 149) = "Vészjelzés történt a következő SMS szám(ok)ra:"
        Mondatok(0, 150) = "Vészjelzés nyugtázás történt a következő SMS szám(ok)ra:"
        Mondatok(0, 151) = "A 3-as bemenetről jelzés történt a következő SMS szám(ok)ra:"
        Mondatok(0, 152) = "A 4-es bemenetről jelzés történt a következő SMS szám(ok)ra:"
        Mondatok(0, 153) = "'Életjel' üzenet küldés a következő SMS szám(ok)ra:"
        Mondatok(0, 154) = "'Üzenet SMS' érkezett, továbbküldve a következő szám(ok)ra:"
        Mondatok(0, 155) = "'Alacsony tápfeszültség' hibaüzenet küldés a következő SMS szám(ok)ra:"
        Mondatok(0, 156) = "'A tápfeszültség rendben' üzenet küldés a következő SMS szám(ok)ra:"
        Mondatok(0, 157) = "Relé vezérlés történt a következő ""Preferált telefonszám""-ról:"
        Mondatok(0, 158) = "Ismertlen telefonszám"
        Mondatok(0, 159) = "Az 1-es Be/KI-meneti vonalat alacsony (0 Volt) szintre kapcsolták a következő számról:"
        Mondatok(0, 160) = "Az 1-es Be/KI-meneti vonalat magas (3 Volt) szintre kapcsolták a következő számról:"
        Mondatok(0, 161) = "A 2-es Be/KI-meneti vonalat alacsony (0 Volt) szintre kapcsolták a következő számról:"
        Mondatok(0, 162) = "A 2-es Be/KI-meneti vonalat magas (3 Volt) szintre kapcsolták a következő számról:"
        Mondatok(0, 163) = "A 3-as Be/KI-meneti vonalat alacsony (0 Volt) szintre kapcsolták a következő számról:"
        Mondatok(0, 164) = "A 3-as Be/KI-meneti vonalat magas (3 Volt) szintre kapcsolták a következő számról:"
        Mondatok(0, 165) = "A 4-es Be/KI-meneti vonalat alacsony (0 Volt) szintre kapcsolták a következő számról:"
        Mondatok(0, 166) = "A 4-es Be/KI-meneti vonalat magas (3 Volt) szintre kapcsolták a következő számról:"
        ' Slots 167 and 168 are the relay switched off and on, in that order, the same
        ' low-then-high order as 159..166.
        Mondatok(0, 167) = "A relét kikapcsolták a következő számról:"
        Mondatok(0, 168) = "A relét bekapcsolták a következő számról:"
        Mondatok(0, 169) = "Beszédkapcsolat történt a következő telefonszámmal:"
        ' Slots 170..179 alternate monitoring-centre and phone-number forms of the same event:
        ' 170/171 alarm, 172/173 acknowledgement, 174/175 input 3, 176/177 input 4, 178/179 life
        ' signal. Slots 180 and 181 have the centre form only.
        Mondatok(0, 170) = "Vészjelzés történt a következő felügyeleti központ számra:"
        Mondatok(0, 171) = "Vészjelzés történt a következő telefonszámra:"
        Mondatok(0, 172) = "Vészjelzés nyugtázás történt a következő felügyeleti központ számra:"
        Mondatok(0, 173) = "Vészjelzés nyugtázás történt a következő telefonszámra:"
        Mondatok(0, 174) = "A 3-as bemenetről jelzés történt a következő felügyeleti központ számra:"
        Mondatok(0, 175) = "A 3-as bemenetről jelzés történt a következő telefonszámra:"
        Mondatok(0, 176) = "A 4-es bemenetről jelzés történt a következő felügyeleti központ számra:"
        Mondatok(0, 177) = "A 4-es bemenetről jelzés történt a következő telefonszámra:"
        Mondatok(0, 178) = "'Életjel' üzenet küldés a következő felügyeleti központ számra:"
        Mondatok(0, 179) = "'Életjel' üzenet küldés a következő telefonszámra:"
        Mondatok(0, 180) = "'Alacsony tápfeszültség' hibaüzenet küldés a következő felügyeleti központ számra:"
        Mondatok(0, 181) = "'A tápfeszültség rendben' üzenet küldés a következő felügyeleti központ számra:"
        Mondatok(0, 182) = "Vészjelzés és telefonos nyugtázás történt a következő telefonszámra:"
        Mondatok(0, 183) = "Beszédkapcsolat és telefonos nyugtázás történt a következő telefonszámmal:"
        ' Slot 184 is a title. Slots 185..188 are the four column headers that Mondatbetöltő
        ' writes onto lsvEseménynapló.
        Mondatok(0, 184) = "LiftCom eseménynapló"
        Mondatok(0, 185) = "Dátum-Idő:"
        Mondatok(0, 186) = "Esemény leírása:"
        Mondatok(0, 187) = "Telefonszám:"
        Mondatok(0, 188) = "SMS szám:"
        ' Row 0's text begins with a period and a space, while row 1's ends with a space. Any
        ' number joined to it therefore has to go in front in row 0 and after it in row 1 for the
        ' spacing to come out right.
        Mondatok(0, 189) = ". oldal"
        ' Slots 190 and 191 go to frmJelszó.Label1 and butMehet. Slot 192 is not read by
        ' Mondatbetöltő, and only row 0's version contains a vbCrLf break.
        Mondatok(0, 190) = "Kérem, írja be a LiftCom készülék jelszavát!"
        Mondatok(0, 191) = "Mehet"
        Mondatok(0, 192) = "A beírt jelszó nem azonos a 'LiftCom' készülékben tárolt jelszóval." & vbCrLf & "Nem engedhetem tovább."
        ' Slot 193 captions GroupBox24 and 195 captions Label13. Slot 246 is GroupBox24's tooltip.
        Mondatok(0, 193) = "Beszédkapcsolat időzítése kimenő hívásnál"
        Mondatok(0, 194) = "Mentés"
        Mondatok(0, 195) = "Perc"
        ' Slot 196 is a yes/no question that Mondatbetöltő does not read. In row 1 it is split
        ' over two lines by vbCrLf.
        Mondatok(0, 196) = "A csatlakoztatott készülék és ennek a programnak a nyevi beállítása különböző. Kívánja, hogy a nyelvi változatokat szinkronizáljuk?"
        Mondatok(0, 197) = " óránként az alábbi telefonszámokra:"
        ' Slot 198 is a single word with its own full stop, and Mondatbetöltő does not read it.
        Mondatok(0, 198) = "sikeres."
        ' Slot 199 captions chkTeszthívásKétCsengetéssel.
        Mondatok(0, 199) = "Teszthívás két csengetéssel."
        ' Indices 300..303 are set here, in the middle of the list. Assignment order does not
        ' matter, because each line writes its own slot and nothing reads the table until
        ' Mondatbetöltő.
        Mondatok(0, 300) = "'A vészhívó hálózati tápellátása megszünt' hibaüzenet küldés a következő SMS szám(ok)ra:"
        Mondatok(0, 301) = "'A vészhívó hálózati tápellátása helyreállt' üzenet küldés a következő SMS szám(ok)ra:"
        Mondatok(0, 302) = "'A Hálózati tápellátás megszünt' hibaüzenet küldés a következő felügyeleti központ számra:"
        Mondatok(0, 303) = "'A Hálózati tápellátás helyreállt' üzenet küldés a következő felügyeleti központ számra:"
        ' Indices 200..248 are help texts. Mondatbetöltő hands them to SetToolTip rather than to
        ' captions.
        Mondatok(0, 200) = "Megnyit egy korábban elmentett beállítást"
        Mondatok(0, 201) = "Elmenti az aktuális beállítást"
        Mondatok(0, 202) = "Ha egy 'Szűz készülék'-et kíván létrehozni, itt törölheti az összes beállítást"
        Mondatok(0, 203) = "Letölti a 'LiftCom' tartalmát a szerkesztőbe"
        Mondatok(0, 204) = "Feltölti a 'LiftCom'-ba a szerkesztő tartalmát"
        Mondatok(0, 205) = "Kinyomtatja az eseménynaplót"
        ' The vbCrLf in 206 makes the help button's tooltip show on two lines.
        Mondatok(0, 206) = "Segít értelmezni a bejegyzéseket. Kapcsolja be, és vigye a kurzort az értelmezni kívánt szöveg fölé." & vbCrLf & "(Ha már túlságosan zavaró, kapcsolja ki.)"
        ' Slot 207 is set as the tooltip of six controls: the two input group boxes and
        ' radBemenet_0..3.
        Mondatok(0, 207) = "Válasszon bemenetet"
        Mondatok(0, 208) = "A bemenet aktív szintre állításakor a Vészhívó (1. sz.) bemenet működtetése hatástalan, amikor a készülék alapállapotban van."
        Mondatok(0, 209) = "Ez ugyan nem egy fizikai bemenet, de logikailag ide tartozik." & vbCrLf & "Az itt beállított telefonszámokra az 'Életjel ciklusidő' szerint periódikus hívás történik, jelezve, hogy a készülék üzemképes."
        ' Slot 210 goes on GroupBox28 and on each of its five polarity buttons, 0..3 and the
        ' disable input.
        Mondatok(0, 210) = "Meghatározhatja, hogy a kiválasztott bement alaphelyzetben zárt (NC), vagy nyitott (NO) polaritású legyen"
        Mondatok(0, 211) = "Itt megadhatja, hogy milyen időközönként küldjön magáról életjelet a készülék." & vbCrLf & "(Ha 0-át [semmit] ad meg, vagy nem ad meg 'Életjel' telefonszámot, nem lesz életjel küldés)"
        Mondatok(0, 212) = "Minden indító bemenethez külön-külön megadhat telefonszámokat, ahová az aktuális bemenethez tartozó élőszavas üzenetet továbbítja."
        Mondatok(0, 213) = "Itt megadhatja, hogy a bemenet indítása esetén milyen SMS üzenetet küldjön a készülék."
        Mondatok(0, 214) = "Minden indító bemenethez külön-külön megadhat telefonszámokat, ahová az aktuális bemenethez tartozó SMS üzenetet továbbítja."
        ' Slot 215 holds four lines joined by vbCrLf, and 216 is a shorter two-line form of it.
        ' Slot 215 goes on grpFelügyeletiKözpont and 216 on GrpFelügyelet1.
        Mondatok(0, 215) = "Minden indító bemenethez a felügyeleti központ több telefonszámát is megadhatja," & vbCrLf & "ahová az aktuális bemenethez tartozó digitális üzenetet továbbítja, 'CONTACT-ID' formátumban." & vbCrLf & "Ha ezt a szolgáltatást igénybe kívánja venni, akkor meg kell adnia a felügyeleti központban regisztrált" & vbCrLf & "'Ügyfél azonosító' kódot, és az eseményt meghatározó Esemény kódot."
        Mondatok(0, 216) = "Minden indító bemenethez a felügyeleti központ több telefonszámát is megadhatja," & vbCrLf & "ahová az aktuális bemenethez rendelt digitális üzenetet továbbítja, 'CONTACT-ID' formátumban."
        Mondatok(0, 217) = "Ez a 4 jegyű karaktersor azonosítja a készüléket a felügyeleti központban."
        ' Slot 218 is four lines long and is set on both grpNyitáskód and cmbContactId.
        Mondatok(0, 218) = "Itt kiválaszthatja, hogy milyen eseménykódot kíván küldeni a felügyeleti központba." & vbCrLf & "Ha a listában nem talál megfelelőt, az 'Új bejegyzés' gombra kattintva írja be az esemény nevét," & vbCrLf & "a 'Kód' ablakba írja be az esemény 3 karakteres kódját, és nyomja meg az 'Új bejegyzés rögzítése' gombot." & vbCrLf & "Ettől kezdve az új bejegyzés megtalálható lesz az listában."
        Mondatok(0, 219) = "Az éppen kijelölt esemény törlése a listából"
        Mondatok(0, 220) = "Új eseménynév és a hozzá tartozó eseménykód felvétele az esemény listára."
        ' Slots 221..224 go on radEsemeny, radVisszaall, radStatus and txbUzenetkod. In row 0 the
        ' first three closely match the three items joined in 225.
        Mondatok(0, 221) = "Bekövetkezett az esemény (Pl.: Vészhívás történt."
        Mondatok(0, 222) = "Helyreállt a normál állapot (Pl.: Megtörtént a mentés.)"
        Mondatok(0, 223) = "Semmi esemény nem történt, - csak egy állapotjelentés."
        Mondatok(0, 224) = "Eseménykód."
        ' Here & _ only continues the source line. With no vbCrLf, row 0's three dash items in 225
        ' show as one run of text, whereas row 1's 225 puts them on separate lines.
        Mondatok(0, 225) = "- Esemény: Bekövetkezett az esemény (Pl.: Vészhívás történt.) " & _
                    "- Visszaáll: Helyreállt a normál állapot (Pl.: Megtörtént a mentés.) " & _
                    "- Státus: Semmi esemény nem történt, - csak egy állapotjelentés."
        ' Slots 226..229 are the tooltips of the four LED and PGM group boxes, in the same order
        ' as their captions 63..66.
        Mondatok(0, 226) = "'PGM' bemenet a hálózati tápellátás kimaradásának és visszatérésének jelzésére."
        Mondatok(0, 227) = "'Y' kimenet (Sárga) LED. Tájékoztatás a folyamatban lévő vészjelzésről valamint a GSM kapcsolat, vagy a kommunikáció hibájáról."
        Mondatok(0, 228) = "’G’ kimenet (Zöld) LED. A hangkapcsolat fennállásának, vagy a kommunikáció hibájának jelzése."
        Mondatok(0, 229) = "'*' kimenet (Piros) LED. Üzemállapot jelzés a korábbi verzióknál megszokott módon."
        ' Each & vbCrLf & _ ending puts one relay mode on its own line. The last line starts with
        ' four spaces, which act as an indent in the tooltip.
        Mondatok(0, 230) = "A relé funkciója lehet:" & vbCrLf & _
"-  SMS paranccsal BE/KI kapcsolható vezérlő relé" & vbCrLf & _
"-  Vészhívás esetén a beállított ideig bekapcsol, majd kikapcsol." & vbCrLf & _
"-  Az LiftCom-ot valamelyik 'Preferált telefonszámról' felhívva, a relé a 'Relé időzítés' időtartamára meghúz, majd elenged." & vbCrLf & _
"    Ez a funkció teljesen költségmentes."
        ' Slot 231 goes on grpPreferalt, whose caption is 70.
        Mondatok(0, 231) = "Itt megadhatja azon személyek telefonszámát, akik jogosultak a relé díjmentes kapcsolására"
        Mondatok(0, 232) = "Relé időzítés (másodperc)"
        Mondatok(0, 233) = "A 'Teszt' gomb megnyomásával kipróbálhatja, hogy üzemképes-e a készülék"
        Mondatok(0, 234) = "Itt lehetősége van a SIM kártyán lévő összes 'Kimenő SMS' törlésére." & vbCrLf & "Ez ajánlott új kártya vásárlása esetén, hogy a rajta lévő 'Reklám SMS'-ek ne kerüljenek továbbításra."
        Mondatok(0, 235) = "Hangszóró hangerejének beállítása."
        Mondatok(0, 236) = "Mikrofon érzékenységének beállítása."
        ' In 237, 238 and 244 the line breaks shown in the tooltip come from vbCrLf, not from the
        ' & _ source continuations. The shown lines happen to match the source layout because each
        ' continued line also adds a vbCrLf.
        Mondatok(0, 237) = "Ezzel a jelszóval tud SMS parancsokkal kommunikálni a készülékkel," & vbCrLf & _
                "például a relét kapcsolni, BE/KI-meneti vonalakat programozni vagy státusukat lekérdezni," & vbCrLf & _
                "illetve bármit távolról átprogramozni. A jelszó megadása kötelező."
        Mondatok(0, 238) = "A 'Saját telefonszám' (a SIM kártya telefonszáma) megadása azért szükséges," & vbCrLf & _
            "mert a készülék belső órájának automatikus beállítása csak ennek ismeretében lehetséges." & vbCrLf & _
                "Az 'Eseménynapló' bejegyzései ennek alapján történnek. Ha nem adja meg a telefonszámot," & vbCrLf & _
                "az 'Eseménynapló'-ba időrendi sorrendben megtörténnek ugyan a bejegyzések," & vbCrLf & _
                "de a 'Dátum, idő' helyén '???'-ek lesznek csak láthatók."
        Mondatok(0, 239) = "Ide továbbítja azokat az LiftCom-nak küldött SMS-eket, amik nem a 'Jelszó'-val kezdődnek, pl. a GSM szolgáltató küld." & vbCrLf & "(A 'Jelszó;'-val kezdődő 'Parancs SMS'-ekre a választ nem ide, hanem a 'Feladó'-nak küldi.)"
        Mondatok(0, 240) = "Itt azt adhatja meg, hogy hányszor mondja el az adott bemenethez tartozó élőszavas üzenetet." & vbCrLf & "(Ha 0-át [semmit]  ad meg, akkor riasztáskor csak 1-szer fogja elmondani az élőszavas üzenetet.)"
        ' Slot 241 goes on GroupBox17, the box captioned by 111.
        Mondatok(0, 241) = "Az itt beállított feltételek szerint szűrheti a vészjelzés továbbítását"
        ' Slots 242..245 are the tooltips of the four call-restriction boxes and checkboxes, whose
        ' captions are 116..119 in the same order.
        Mondatok(0, 242) = "Ha ezt a lehetőséget választja (pipa), akkor a vészjelzést követő első sikeres Contact-Id" & vbCrLf & "kommunikáció után már nem hívja az élőszavas üzenet telefonszámait."
        Mondatok(0, 243) = "Ha ezt a lehetőséget választja (pipa), akkor a vészjelzést követő első sikeres Contact-Id" & vbCrLf & "kommunikáció után már nem küld SMS üzenet."
        Mondatok(0, 244) = "Ha ezt a lehetőséget választja (pipa), riasztáskor az első sikeres telefonhívás után" & vbCrLf & _
                "(vagy felvették a telefont, vagy elutasították a hívást, de mindenképpen tudomást szereztek az eseményről)" & vbCrLf & _
                "már nem hívja a többi élőszavas üzenet telefonszámot."
        Mondatok(0, 245) = "Ha ezt a lehetőséget választja (pipa), a vészjelzések elküldése után csak az tudja visszahívni a készüléket," & vbCrLf & _
                "akinek telefonszáma szerepel az értesítendő telefonszámok között."
        ' Slot 246 is the tooltip of GroupBox24.
        Mondatok(0, 246) = "A vészjelzés után maximum ennyi ideig áll fenn beszédkapcsolat" & vbCrLf & "a fülkében rekedt személy, és a mentést végző személy között"
        ' Slot 247 is the tooltip of grbNyelv.
        Mondatok(0, 247) = "Kiválaszthatja a program kommunikációs nyelvét"
        Mondatok(0, 248) = "Ha ez be van jelölve, és az életjel ciklusidő is meg van adva, akkor a beállított időközönként" & vbCrLf & _
                "megcsengeti a fenti telefonszámokat, de nincs SMS és Contact-ID küldés."

        ' Row 1 texts. Each index must carry the same meaning as the same index in row 0.
        Mondatok(1, 0) = "Send a voice message"
        Mondatok(1, 1) = ""
        ' Row 1's 2 begins with five spaces that row 0 lacks, so ButAlapbeállítás shows its
        ' English caption shifted to the right.
        Mondatok(1, 2) = "     Factory default settings"
        Mondatok(1, 3) = "Download"
        Mondatok(1, 4) = "Upload    "
        Mondatok(1, 5) = "Print        "
        Mondatok(1, 6) = "Help switch on        "
        Mondatok(1, 7) = "Help switch off        "
        Mondatok(1, 8) = "  Programming of Start and Disable inputs  "
        Mondatok(1, 9) = "  Programming of I/O lines and relay   "
        Mondatok(1, 10) = "  GSM  "
        Mondatok(1, 11) = "  Other settings  "
        Mondatok(1, 12) = "  Event log  "
        Mondatok(1, 13) = "Filtering"
        ' Row 1's 14 has a space on each side, unlike row 0's, which widens radBemenetEletjel_5's
        ' caption.
        Mondatok(1, 14) = " Test "
        Mondatok(1, 15) = "Inputs"
        Mondatok(1, 16) = "Inputs"
        Mondatok(1, 17) = "Default Input contacts"
        Mondatok(1, 18) = "Cycle time of periodical test massage"
        Mondatok(1, 19) = "Hour"
        Mondatok(1, 20) = "Speaking Contact"
        Mondatok(1, 21) = "SMS"
        Mondatok(1, 22) = "Remote monitoring centre"
        Mondatok(1, 23) = "Establish a voice connection to the following telephone numbers in the event of an alarm.:"
        Mondatok(1, 24) = "In case of emergency, an SMS message will be sent to the following phone no's.:"
        Mondatok(1, 25) = "Emergency text message:"
        Mondatok(1, 26) = "In case of emergency, a Contact- ID message will be sent to the following phone no's.:"
        Mondatok(1, 27) = "In case of acknowledgement, a recorded voice message will be sent to the following phone no's.:"
        Mondatok(1, 28) = "In case of acknowledgement, an SMS message will be sent to the following phone no's.:"
        Mondatok(1, 29) = "Acknowledgment text message:"
        Mondatok(1, 30) = "In case of acknowledgement, a Contact- ID message will be sent to the following phone no's.:"
        Mondatok(1, 31) = "Starting impulse of input 3,a recorded voice message will be sent to the following phone no's.:"
        Mondatok(1, 32) = "Starting impulse of input 3, an SMS will be sent to the following phone no's.:"
        Mondatok(1, 33) = "Text of SMS message sent by starting impulse of input 3:"
        Mondatok(1, 34) = "Starting impulse of input 3, a Contact-ID message will be sent to the following phone no's.:"
        Mondatok(1, 35) = "Starting impulse of input 4,a recorded voice message will be sent to the following phone no's.:"
        Mondatok(1, 36) = "Starting impulse of input 4, an SMS will be sent to the following phone no's.:"
        Mondatok(1, 37) = "Text of SMS message sent by starting impulse of input 4:"
        Mondatok(1, 38) = "Starting impulse of input 4, a Contact-ID message will be sent to the following phone no's.:"
        Mondatok(1, 39) = "NO recorded voice periodical test message"
        Mondatok(1, 40) = "NO SMS periodical test message"
        Mondatok(1, 41) = "NO Contact-ID periodical test message"
        Mondatok(1, 42) = "Text of periodical test message:"
        Mondatok(1, 43) = "A periodical test message will be sent every "
        Mondatok(1, 44) = " hours to the following phone no's.:"
        Mondatok(1, 45) = "A periodical SMS test message will be sent every "
        Mondatok(1, 46) = " hours to the following phone no's.:"
        Mondatok(1, 47) = "Text of periodical test message sent in every "
        Mondatok(1, 48) = " hours:"
        Mondatok(1, 49) = "Account number (Letter 'A' can not be used.):"
        Mondatok(1, 50) = "Event description"
        ' Row 1 starts with two blanks and uses its own gaps between the four headings. Each row's
        ' spacing therefore has to be tuned on its own.
        Mondatok(1, 51) = "  Event     Restore     Status    Code"
        Mondatok(1, 52) = "New entry"
        Mondatok(1, 53) = "Add new event "
        Mondatok(1, 54) = "Delete"
        Mondatok(1, 55) = "Cancel"
        Mondatok(1, 56) = "Are you sure you want to delete the event code?"
        Mondatok(1, 57) = "Question"
        Mondatok(1, 58) = "The list must contain at least one event."
        Mondatok(1, 59) = "Message"
        Mondatok(1, 60) = "The new event code has been added."
        Mondatok(1, 61) = "New entry "
        Mondatok(1, 62) = "                        Input/Outputs                                                                             Relay mode"
        Mondatok(1, 63) = """PGM"" Input"
        Mondatok(1, 64) = """Y"" (Yellow) LED"
        Mondatok(1, 65) = """G"" (Green) LED"
        Mondatok(1, 66) = """¤"" (Red) LED"
        Mondatok(1, 67) = "Type of Line"
        Mondatok(1, 68) = "Status LED"
        Mondatok(1, 69) = "Function"
        Mondatok(1, 70) = "Preferred phone numbers"
        Mondatok(1, 71) = "Relay cycle timing (sec.)"
        Mondatok(1, 72) = "Relay"
        Mondatok(1, 73) = "Output"
        Mondatok(1, 74) = "Input"
        Mondatok(1, 75) = "Permanent ON/OFF status controlled by SMS."
        Mondatok(1, 76) = "In case of an emergency call switches ON until the cycle time."
        Mondatok(1, 77) = "In case of a call from preferred phone no. switches ON until the cycle time."
        Mondatok(1, 78) = "SMS reply"
        Mondatok(1, 79) = "Add phone no."
        Mondatok(1, 80) = "Delete phone no."
        Mondatok(1, 81) = "Search for phone no. "
        Mondatok(1, 82) = "Add"
        Mondatok(1, 83) = "Search"
        Mondatok(1, 84) = "Select the phone no. you wish to delete. You can select more at a time."
        Mondatok(1, 85) = "Do you really want to delete this phone no.?"
        Mondatok(1, 86) = "This number is not in the preferred phone no. list."
        Mondatok(1, 87) = "Search preferred phone no."
        Mondatok(1, 88) = "Test"
        Mondatok(1, 89) = "GSM test"
        Mondatok(1, 90) = "Connecting..."
        Mondatok(1, 91) = "Test under process. Please wait."
        Mondatok(1, 92) = "LiftCom is NOT connected!"
        Mondatok(1, 93) = "LiftCom is connected: Virtual Com"
        Mondatok(1, 94) = "GSM signal"
        ' Row 1's 95 starts with five spaces, which shift Label3's English text to the right.
        Mondatok(1, 95) = "     Voltage"
        Mondatok(1, 96) = "% (too low!)"
        Mondatok(1, 97) = "%  (acceptable)"
        Mondatok(1, 98) = "Voltage (too low!)"
        Mondatok(1, 99) = "Voltage (acceptable)"
        Mondatok(1, 100) = "Delete"
        Mondatok(1, 101) = "Do you really want to delete all SMS messages on the SIM card?"
        Mondatok(1, 102) = "Delete SIM card"
        Mondatok(1, 103) = "The delete process has started. Please wait ."
        Mondatok(1, 104) = "SMS messages from SIM card will be deleted when LiftCom restarts."
        Mondatok(1, 105) = "GSM network and power supply test"
        Mondatok(1, 106) = "Delete SMS messages from SIM card"
        Mondatok(1, 107) = "Speaker"
        Mondatok(1, 108) = "Volume"
        Mondatok(1, 109) = "Microphone"
        Mondatok(1, 110) = "Sensitivity"
        Mondatok(1, 111) = "Call destrictions"
        Mondatok(1, 112) = "Password"
        Mondatok(1, 113) = "Device phone no."
        ' Row 1's 114 contains a vbCrLf, so GroupBox9's English caption breaks onto a second line
        ' where the Hungarian one has no break.
        Mondatok(1, 114) = "Forward incoming" & vbCrLf & "(NOT command) SMS to the following phone no's.:"
        Mondatok(1, 115) = "Repetition number of recorded voice message"
        Mondatok(1, 116) = "Restriction of voice messages if" & vbCrLf & "Contact-ID communication" & vbCrLf & "was successful."
        Mondatok(1, 117) = "Restriction of sending SMS if" & vbCrLf & "Contact-ID communication" & vbCrLf & "was successful."
        ' Slots 118 and 119 wrap onto two lines in row 1 rather than the three of row 0.
        Mondatok(1, 118) = "Restriction of voice messages" & vbCrLf & "if one succeeded."
        Mondatok(1, 119) = "Receive incoming calls ONLY" & vbCrLf & "from notified phone no."
        Mondatok(1, 120) = "Password required!"
        Mondatok(1, 121) = "Error"
        ' Row 1's 122 spans three lines, where row 0's is one long line.
        Mondatok(1, 122) = "The phone number of the SIM card is not entered." & vbCrLf & "The phone number is needed to assign Date&Time to the Event log." & vbCrLf & "Would you like to enter it?"
        Mondatok(1, 123) = "Account number is not entered."
        Mondatok(1, 124) = "No entries to be printed."
        Mondatok(1, 125) = "Print"
        Mondatok(1, 126) = "Do you really want to delete all settings?"
        Mondatok(1, 127) = "Factory default settings"
        Mondatok(1, 128) = "Emergency signal from input 1"
        Mondatok(1, 129) = "Emergency signal acknowledgement from input 2"
        Mondatok(1, 130) = "Alarm from input 3"
        Mondatok(1, 131) = "Alarm from input 4"
        Mondatok(1, 132) = "LiftCom is ready to operate."
        Mondatok(1, 133) = "LiftCom is installed."
        Mondatok(1, 134) = "Open"
        Mondatok(1, 135) = "LiftCom file (*.evt)|*.evt"
        Mondatok(1, 136) = "A Contact-ID periodical test message will be sent every "
        Mondatok(1, 137) = "Do you really want to download the content of the unit?"
        Mondatok(1, 138) = "LiftCom Download"
        Mondatok(1, 139) = "Do you really want to program the device?"
        Mondatok(1, 140) = "LiftCom Upload"
        Mondatok(1, 141) = "Would you like to delete the events?"
        Mondatok(1, 142) = "Would you like to delete the events?"
        Mondatok(1, 143) = "Uploading LiftCom"
        Mondatok(1, 144) = "LiftCom clock synchronization is under process. Please, wait."
        Mondatok(1, 145) = "Uploading LiftCom is under process. Please, wait."
        Mondatok(1, 146) = "Downloading LiftCom is under process. Please, wait."
        Mondatok(1, 147) = "Unknown message"
        Mondatok(1, 148) = "Communication error occurred."
        Mondatok(1, 149) = "SMS emergency signal was sent to the following phone no's.:"
        Mondatok(1, 150) = "SMS emergency signal acknowledgment was sent to the following phone no's.:"
        Mondatok(1, 151) = "SMS signal was sent from input 3 to the following phone no's.:"
        Mondatok(1, 152) = "SMS signal was sent from input 4 to the following phone no's.:"
        Mondatok(1, 153) = "SMS periodical test message was sent to the following phone no's.:"
        Mondatok(1, 154) = "SMS was forwarded to the following phone no's.:"
        Mondatok(1, 155) = "''Voltage too low' SMS was sent to the following phone no's.:"
        Mondatok(1, 156) = "'Voltage acceptable' SMS was sent to the following phone no's.:"
        Mondatok(1, 157) = "Relay was controlled from the following preferred phone no.:"
        Mondatok(1, 158) = "Unknown phone number"
        Mondatok(1, 159) = "I/O Line 1 was switched OFF (on 0 V) from the following phone no.:"
        Mondatok(1, 160) = "I/O Line 1 was switched ON (on 3 V) from the following phone no.:"
        Mondatok(1, 161) = "I/O Line 2 was switched OFF (on 0 V) from the following phone no.:"
        Mondatok(1, 162) = "I/O Line 2 was switched ON (on 3 V) from the following phone no.:"
        Mondatok(1, 163) = "I/O Line 3 was switched OFF (on 0 V) from the following phone no.:"
        Mondatok(1, 164) = "I/O Line 3 was switched ON (on 3 V) from the following phone no.:"
        ' Row 1 holds empty strings at 165 and 166, where row 0 has text.
        Mondatok(1, 165) = ""
        Mondatok(1, 166) = ""
        Mondatok(1, 167) = "Relay was switched OFF from the following phone no.:"
        Mondatok(1, 168) = "Relay was switched ON from the following phone no.:"
        Mondatok(1, 169) = "Incoming call was received from the following phone no.:"
        Mondatok(1, 170) = "Emergency Contact-ID message was sent to the following remote monitoring:"
        Mondatok(1, 171) = "Emergency call was made to the following phone no.:"
        Mondatok(1, 172) = "Emergency Contact-ID acknowledgement was sent to the following remote monitoring:"
        Mondatok(1, 173) = "Emergency call acknowledgement was made to the following phone no.:"
        Mondatok(1, 174) = "Message was sent from input 3 to the following remote monitoring:"
        Mondatok(1, 175) = "Message was sent from input 3 to the following phone no.:"
        Mondatok(1, 176) = "Message was sent from input 4 to the following remote monitoring:"
        Mondatok(1, 177) = "Message was sent from input 4 to the following phone no.:"
        Mondatok(1, 178) = "Periodical test massage was sent to the following remote monitoring:"
        Mondatok(1, 179) = "Periodical test massage was sent to the following phone no.:"
        Mondatok(1, 180) = "'Voltage too low' message was sent to the following remote monitoring:"
        Mondatok(1, 181) = "'Voltage is acceptable' message was sent to the following remote monitoring:"
        Mondatok(1, 182) = "Acknowledged emergency call was made to the following phone no.:"
        Mondatok(1, 183) = "Acknowledged call was received to the following phone no.:"
        Mondatok(1, 184) = "LiftCom event log"
        Mondatok(1, 185) = "Date&Time:"
        Mondatok(1, 186) = "Event description:"
        Mondatok(1, 187) = "Phone number:"
        Mondatok(1, 188) = "SMS phone no.:"
        Mondatok(1, 189) = "Page "
        Mondatok(1, 190) = "Please enter LiftCom password"
        Mondatok(1, 191) = "OK"
        Mondatok(1, 192) = "The password is incorrect. Access denied."
        Mondatok(1, 193) = "Call timing for outgoing call"
        Mondatok(1, 194) = "Save"
        Mondatok(1, 195) = "Minute"
        Mondatok(1, 196) = "The language settings of the connected device and the software are different." & vbCrLf & "Would you like to synchronize the language settings?"
        Mondatok(1, 197) = " hours to the following phone no's.:"
        Mondatok(1, 198) = "successful."
        Mondatok(1, 199) = "Test call with two rings."
        ' Row 1 sets only 300 and 301. Slots 302 and 303 stay Nothing here while row 0 has text
        ' for them.
        Mondatok(1, 300) = "'The mains supply of the emergency call has been cut off' SMS was sent to the following phone no's.:"
        Mondatok(1, 301) = "'The mains power supply of the emergency call has been restored' SMS was sent to the following phone no's.:"
        Mondatok(1, 200) = "Open a previously saved settings"
        Mondatok(1, 201) = "Save current settings"
        Mondatok(1, 202) = "If you want to create a 'default unit', you can delete the settings here:"
        Mondatok(1, 203) = "Download the LiftCom content to the program"
        Mondatok(1, 204) = "Upload the edited content to the LiftCom"
        Mondatok(1, 205) = "Print event log"
        Mondatok(1, 206) = "Helps to understand the comments. Turn on and take the cursor above the text." & vbCrLf & "(Switch off if disturbing)"
        Mondatok(1, 207) = "Choose an input."
        Mondatok(1, 208) = "When the input is set to active level, the operation of the Emergency Call (No. 1) input is ineffective when the device is in the basic state."
        Mondatok(1, 209) = "Although this is not a physical input, but logically belongs here." & vbCrLf & "Periodical calls are made to the defined phone numbers" & vbCrLf & "according to the cycle time of periodical test message."
        Mondatok(1, 210) = "You can define the default type of input (NC/NO)"
        Mondatok(1, 211) = "Here you can set the cycle time of periodical test message." & vbCrLf & "If you set 0 or you do not enter phone no., no periodical test message will be sent."
        Mondatok(1, 212) = "Different phone numbers can be allocated to every starting up input for recorded voice messages."
        Mondatok(1, 213) = "Here you can type the SMS message that should be sent in case of input starting."
        Mondatok(1, 214) = "Different phone numbers can be allocated to every starting up input for SMS messages."
        ' In row 1, 215 and 216 join two literals with & on one line. Their first sentence
        ' therefore runs straight into the next with no break, unlike row 0.
        Mondatok(1, 215) = "For every starting up inputs more phone numbers of the concerned monitoring centre can be entered,  " & "whereto the digital messages will be forwarded in Contact-ID format." & vbCrLf & "For this service the registered Customer ID code (Account number) and the event code must be entered."
        Mondatok(1, 216) = "For every starting up inputs more phone numbers of the concerned monitoring centre can be entered,  " & "whereto the digital messages will be forwarded in Contact-ID format."
        Mondatok(1, 217) = "This 4 digit code identifies the device at the central station."
        ' Here & _ splits one statement across two source lines. The three vbCrLf pieces give four
        ' displayed lines.
        Mondatok(1, 218) = "Here you can choose the event code for the monitoring centre." & vbCrLf & "If there is no proper code in the list, please click on the  'New entry' button." & vbCrLf & _
                            "Write the name of the event and 3 digit code into 'code' field, then press 'Add new event'." & vbCrLf & "The new event code will be added to the list."
        Mondatok(1, 219) = "Delete selected event from list."
        Mondatok(1, 220) = "Add new event and event code to list."
        Mondatok(1, 221) = "The event has occurred."
        Mondatok(1, 222) = "Normal status has been restored."
        Mondatok(1, 223) = "No event occurred, - only a status report."
        Mondatok(1, 224) = "Event code."
        Mondatok(1, 225) = "- Event: The Event has occurred. (for example: Emergency call was made.)" & vbCrLf & _
                "- Restore: The Normal status has been restored. (for example: The person was saved from the lift)." & vbCrLf & _
                "- Status: No event occurred,- only a status report."
        Mondatok(1, 226) = "'PGM' input to indicate mains power failure and return."
        Mondatok(1, 227) = "'Y' output (Yellow) LED. Information about the ongoing alarm and GSM connection or communication error."
        Mondatok(1, 228) = "'G' output (Green) LED. Indicates the presence of a voice connection or a communication error."
        Mondatok(1, 229) = "'*' output (Red) LED. Operating status indication as usual in previous versions."
        ' These lines end in a bare & with no _. VB's implicit line continuation after a binary
        ' operator keeps them as one statement.
        Mondatok(1, 230) = "Relay functions:" & vbCrLf &
"- Control relay: can be switched ON/OFF with SMS." & vbCrLf &
"- Emergency relay: in case of emergency call the relay switches ON for the cycle time, then switches OFF." & vbCrLf &
"- Preferred call relay: Calling the LiftCom from a preferred phone no. The relay switches ON for the relay cycle time." & vbCrLf &
"  This function is cost free."
        Mondatok(1, 231) = "Here you can add preferred phone no. to switch the relay cost free."
        Mondatok(1, 232) = "Relay cycle time (sec.)"
        Mondatok(1, 233) = "If you wish to test the GSM network and Voltage of LiftCom unit, press 'Test'."
        Mondatok(1, 234) = "Here you can delete all outgoing SMS from the SIM card." & vbCrLf & "Suggested in case of buying new SIM card, so the commercial SMS will not be forwarded."
        Mondatok(1, 235) = "Set the speaker volume."
        Mondatok(1, 236) = "Set the microphone sensitivity."
        Mondatok(1, 237) = "With this password the device will be able to communicate with SMS commands," & vbCrLf & _
                "for example switching the relay, programming I/O lines, requiring device status and programming" & vbCrLf & _
                "anything remotely. The password must be entered."
        Mondatok(1, 238) = "The device phone no. must be entered so the device clock can be set automatically." & vbCrLf & _
                "The LiftCom device clock gives the time to the event log, if the phone no. is not entered correctly the" & vbCrLf & _
                "events will be stored in time order, but in the Date&Time field  '???' sign will appear."
        Mondatok(1, 239) = "The incoming SMS messages that do not begin with the password (sent by the GSM provider) will be forwarded to this phone no. by the LiftCom." & vbCrLf & _
                "(Command SMS begins with password will be replied to the sender.)"
        Mondatok(1, 240) = "Here you can set the number of the recorded voice message playback during a call." & vbCrLf & _
                "(If you enter '0', then in case of alarm the recorded voice message will be played once.)"
        Mondatok(1, 241) = "The emergency message/alarm will be sent according to these settings"
        Mondatok(1, 242) = "If this gap is marked, after the first succeeded Contact-ID message" & vbCrLf & _
                "the device will NOT call the recorded voice message phone no."
        Mondatok(1, 243) = "If this gap is marked, after the first succeeded Contact-ID message" & vbCrLf & _
                "the device will NOT send SMS to phone no."
        Mondatok(1, 244) = "If this gap is marked, after the first call that was received successfully" & vbCrLf & _
                "(the phone was picked up,or the call was refused, but anyway the event was notified)" & vbCrLf & _
                "the device will NOT call the other recorded voice message"
        Mondatok(1, 245) = "If this gap is marked, after sending out the emergency messagesy only that person can call the device," & vbCrLf & _
                "whose phone number has been entered into the list of  phone no's to be notified."
        Mondatok(1, 246) = "Maximum speaking time interval after the emergency call between" & vbCrLf & _
                "the person stucked in the elevator and the rescuing operator:"
        Mondatok(1, 247) = "Choose language"
        Mondatok(1, 248) = "If this is checked and the life signal cycle time is also specified, the above phone numbers" & vbCrLf & _
                "will be ringed at the set intervals, but no SMS and Contact-ID will be sent. "

    End Sub

    ''' <summary>
    ''' Applies the texts of language Nyelv to frmLiftCom and frmJelszó: captions, list headers, the
    ''' language-specific pictures and tooltips. Alapbeállítások must have run first. Nyelv must be
    ''' 0..3 for the array reads, and only 0 and 1 have filled rows and pictures. OMszöveg = 1 also
    ''' overwrites txbOm, as described at 820.
    ''' </summary>
    Sub Mondatbetöltő(ByVal Nyelv As Byte, ByVal OMszöveg As Byte)
        ' Nyelv of 4 or more throws IndexOutOfRangeException here, before any control is changed.
        ' The parameter hides the module-level Nyelv, so every lookup below uses the value passed
        ' in, not the field.
        frmLiftCom.Text = Programnév(Nyelv)
        ' The toolbar captions set here are matched by their tooltips 200..206 on ToolTip2 further
        ' down.
        frmLiftCom.ButMegnyitas.Text = Mondatok(Nyelv, 134)
        frmLiftCom.ButMentes.Text = Mondatok(Nyelv, 194)
        frmLiftCom.ButAlapbeállítás.Text = Mondatok(Nyelv, 2)
        frmLiftCom.ButLetoltes.Text = Mondatok(Nyelv, 3)
        frmLiftCom.ButFeltoltes.Text = Mondatok(Nyelv, 4)
        frmLiftCom.ButNomtatás.Text = Mondatok(Nyelv, 5)
        ' The help button shows the action the next click would take. While help is on it gets 7
        ' ("switch off"), otherwise 6 ("switch on"). Calling this sub again after toggling help is
        ' what brings the caption in line.
        If frmLiftCom.Segítség_Bekapcsolva Then frmLiftCom.ButSegitseg.Text = Mondatok(Nyelv, 7) Else frmLiftCom.ButSegitseg.Text = Mondatok(Nyelv, 6)
        ' Tab pages are addressed by position in tabAlap.Controls, not by name. Reordering the
        ' tabs in the designer silently moves captions 8..12 onto other pages.
        frmLiftCom.tabAlap.Controls(0).Text = Mondatok(Nyelv, 8)
        frmLiftCom.tabAlap.Controls(1).Text = Mondatok(Nyelv, 9)
        frmLiftCom.tabAlap.Controls(2).Text = Mondatok(Nyelv, 10)
        frmLiftCom.tabAlap.Controls(3).Text = Mondatok(Nyelv, 11)
        frmLiftCom.tabAlap.Controls(4).Text = Mondatok(Nyelv, 12)
        frmLiftCom.radBemenetLeállító_4.Text = Mondatok(Nyelv, 13)
        frmLiftCom.radBemenetEletjel_5.Text = Mondatok(Nyelv, 14)
        frmLiftCom.grbIndítóBemenet.Text = Mondatok(Nyelv, 15)
        frmLiftCom.GroupBox16.Text = Mondatok(Nyelv, 16)
        frmLiftCom.GroupBox28.Text = Mondatok(Nyelv, 17)
        frmLiftCom.grbÉletjel.Text = Mondatok(Nyelv, 18)
        frmLiftCom.Label4.Text = Mondatok(Nyelv, 19)
        frmLiftCom.grpÉlőszavasÜzenet.Text = Mondatok(Nyelv, 20)
        frmLiftCom.grpSMS.Text = Mondatok(Nyelv, 21)
        frmLiftCom.grpFelügyeletiKözpont.Text = Mondatok(Nyelv, 22)
        frmLiftCom.GrpÜgyfélazonosító.Text = Mondatok(Nyelv, 49)
        frmLiftCom.grpNyitáskód.Text = Mondatok(Nyelv, 50)
        frmLiftCom.Label5.Text = Mondatok(Nyelv, 51)
        frmLiftCom.butUjBejegyzes.Text = Mondatok(Nyelv, 52)
        frmLiftCom.butRogzites.Text = Mondatok(Nyelv, 53)
        frmLiftCom.butBejegyzesTorlese.Text = Mondatok(Nyelv, 54)
        frmLiftCom.butMegse.Text = Mondatok(Nyelv, 55)
        ' GroupBox6 gets 62, the caption that holds two headings separated only by spaces.
        frmLiftCom.GroupBox6.Text = Mondatok(Nyelv, 62)
        ' These four boxes also get a language picture in the Select below and a tooltip from
        ' 226..229.
        frmLiftCom.GroupBox12.Text = Mondatok(Nyelv, 63)
        frmLiftCom.GroupBox19.Text = Mondatok(Nyelv, 64)
        frmLiftCom.GroupBox7.Text = Mondatok(Nyelv, 65)
        frmLiftCom.GroupBox23.Text = Mondatok(Nyelv, 66)

        ' Only 0 and 1 have pictures. For any other Nyelv, the four LED boxes and PictureBox2 keep
        ' whatever images they already had.
        Select Case Nyelv
            Case 0 'Magyar
                ' Each case sets the same five properties. A new language with its own pictures
                ' needs a case that sets all five.
                frmLiftCom.GroupBox12.BackgroundImage = My.Resources.PGM_Nyomógomb_Magyar
                frmLiftCom.GroupBox19.BackgroundImage = My.Resources.Sárga_LED_magyar
                frmLiftCom.GroupBox7.BackgroundImage = My.Resources.Zöld_LED_magyar
                frmLiftCom.GroupBox23.BackgroundImage = My.Resources.Piros_LED_Magyar
                frmLiftCom.PictureBox2.Image = My.Resources.Liftkép_hu
            Case 1  'Angol
                frmLiftCom.GroupBox12.BackgroundImage = My.Resources.PGM_Nyomógomb_Angol
                frmLiftCom.GroupBox19.BackgroundImage = My.Resources.Sárga_LED_angol
                frmLiftCom.GroupBox7.BackgroundImage = My.Resources.Zöld_LED_angol
                frmLiftCom.GroupBox23.BackgroundImage = My.Resources.Piros_LED_Angol
                frmLiftCom.PictureBox2.Image = My.Resources.Liftkép_en
        End Select

        ' GroupBox27 and GroupBox14 are captioned by 69 and 72, and both get 230 as their tooltip.
        frmLiftCom.GroupBox27.Text = Mondatok(Nyelv, 69)
        frmLiftCom.grpPreferalt.Text = Mondatok(Nyelv, 70)
        frmLiftCom.grpIdozites.Text = Mondatok(Nyelv, 71)
        frmLiftCom.GroupBox14.Text = Mondatok(Nyelv, 72)
        frmLiftCom.radReléBeKi.Text = Mondatok(Nyelv, 75)
        frmLiftCom.radReléRiasztó.Text = Mondatok(Nyelv, 76)
        frmLiftCom.radReléPreferált.Text = Mondatok(Nyelv, 77)
        frmLiftCom.butTelBeir.Text = Mondatok(Nyelv, 79)
        frmLiftCom.butTelTorol.Text = Mondatok(Nyelv, 80)
        frmLiftCom.butTelKeres.Text = Mondatok(Nyelv, 81)
        frmLiftCom.butPrefRogzites.Text = Mondatok(Nyelv, 82)
        frmLiftCom.butKeres.Text = Mondatok(Nyelv, 83)
        ' butPrefMegse reuses 55, the same cancel text as butMegse.
        frmLiftCom.butPrefMegse.Text = Mondatok(Nyelv, 55)
        frmLiftCom.butTérerőMérés.Text = Mondatok(Nyelv, 88)
        ' Label1 and Label3 get the field names 94 and 95. The unit suffixes 96..99 are not
        ' applied in this sub.
        frmLiftCom.Label1.Text = Mondatok(Nyelv, 94)
        frmLiftCom.Label3.Text = Mondatok(Nyelv, 95)
        frmLiftCom.SIMtörlés.Text = Mondatok(Nyelv, 100)
        frmLiftCom.GroupBox1.Text = Mondatok(Nyelv, 105)
        frmLiftCom.GroupBox30.Text = Mondatok(Nyelv, 106)
        frmLiftCom.GrbHangszoro.Text = Mondatok(Nyelv, 107)
        frmLiftCom.Label2.Text = Mondatok(Nyelv, 108)
        frmLiftCom.GrbMikrofon.Text = Mondatok(Nyelv, 109)
        frmLiftCom.Label12.Text = Mondatok(Nyelv, 110)
        frmLiftCom.GroupBox17.Text = Mondatok(Nyelv, 111)
        frmLiftCom.grbJelszó.Text = Mondatok(Nyelv, 112)
        frmLiftCom.GroupBox4.Text = Mondatok(Nyelv, 113)
        frmLiftCom.GroupBox9.Text = Mondatok(Nyelv, 114)
        frmLiftCom.GroupBox11.Text = Mondatok(Nyelv, 115)
        ' Only the value 1 writes the text. Any other value leaves the current contents of txbOm
        ' untouched.
        If OMszöveg = 1 Then
            frmLiftCom.txbOm.Text = Mondatok(Nyelv, 133)  'Üzemképes szöveg kommunikáció után ellenőrzés
        End If
        ' The captions of these four checkboxes contain vbCrLf breaks. Each checkbox shows as many
        ' lines as the current language's text has.
        frmLiftCom.chkHíváskorlátozás_T.Text = Mondatok(Nyelv, 116)
        frmLiftCom.chkHíváskorlátozás_S.Text = Mondatok(Nyelv, 117)
        frmLiftCom.chkHíváskorlátozás_E.Text = Mondatok(Nyelv, 118)
        frmLiftCom.chkHíváskorlátozás_B.Text = Mondatok(Nyelv, 119)

        ' Columns are addressed by position. The list must have at least four columns, in the
        ' order date/time, description, phone number, SMS number, to match 185..188.
        frmLiftCom.lsvEseménynapló.Columns(0).Text = Mondatok(Nyelv, 185)
        frmLiftCom.lsvEseménynapló.Columns(1).Text = Mondatok(Nyelv, 186)
        frmLiftCom.lsvEseménynapló.Columns(2).Text = Mondatok(Nyelv, 187)
        frmLiftCom.lsvEseménynapló.Columns(3).Text = Mondatok(Nyelv, 188)

        ' frmJelszó and frmLiftCom are reached through their VB default instances. A form created
        ' with New instead would not receive these texts.
        frmJelszó.Text = Mondatok(Nyelv, 112)
        frmJelszó.Label1.Text = Mondatok(Nyelv, 190)
        frmJelszó.butMehet.Text = Mondatok(Nyelv, 191)
        frmJelszó.butMégse.Text = Mondatok(Nyelv, 55)

        frmLiftCom.GroupBox24.Text = Mondatok(Nyelv, 193)
        frmLiftCom.Label13.Text = Mondatok(Nyelv, 195)

        frmLiftCom.chkTeszthívásKétCsengetéssel.Text = Mondatok(Nyelv, 199)

        ' The toolbar buttons get their tooltips from ToolTip2. Every other help text below goes
        ' to ToolTip1.
        frmLiftCom.ToolTip2.SetToolTip(frmLiftCom.ButMegnyitas, Mondatok(Nyelv, 200))
        frmLiftCom.ToolTip2.SetToolTip(frmLiftCom.ButMentes, Mondatok(Nyelv, 201))
        frmLiftCom.ToolTip2.SetToolTip(frmLiftCom.ButAlapbeállítás, Mondatok(Nyelv, 202))
        frmLiftCom.ToolTip2.SetToolTip(frmLiftCom.ButLetoltes, Mondatok(Nyelv, 203))
        frmLiftCom.ToolTip2.SetToolTip(frmLiftCom.ButFeltoltes, Mondatok(Nyelv, 204))
        frmLiftCom.ToolTip2.SetToolTip(frmLiftCom.ButNomtatás, Mondatok(Nyelv, 205))
        ' ButSegitseg's tooltip is 206 whatever the help state. Only its caption switches between
        ' 6 and 7.
        frmLiftCom.ToolTip2.SetToolTip(frmLiftCom.ButSegitseg, Mondatok(Nyelv, 206))


        ' Item 248 refers to "the above phone numbers", so it belongs to this checkbox only.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.chkTeszthívásKétCsengetéssel, Mondatok(Nyelv, 248))

        ' A WinForms tooltip set on a group box does not show while the pointer is over one of its
        ' child controls. That is why the same text is also set on the box's radio buttons.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grbIndítóBemenet, Mondatok(Nyelv, 207))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox16, Mondatok(Nyelv, 207))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radBemenet_0, Mondatok(Nyelv, 207))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radBemenet_1, Mondatok(Nyelv, 207))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radBemenet_2, Mondatok(Nyelv, 207))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radBemenet_3, Mondatok(Nyelv, 207))


        ' These two special input buttons get their own texts, 208 and 209, instead of the shared
        ' 207.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radBemenetLeállító_4, Mondatok(Nyelv, 208))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radBemenetEletjel_5, Mondatok(Nyelv, 209))

        ' Same text on the group box and on each of its polarity buttons, for the same reason as
        ' the input buttons above.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox28, Mondatok(Nyelv, 210))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.butPolaritás_0, Mondatok(Nyelv, 210))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.butPolaritás_1, Mondatok(Nyelv, 210))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.butPolaritás_2, Mondatok(Nyelv, 210))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.butPolaritás_3, Mondatok(Nyelv, 210))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.butPolaritásLeállító_4, Mondatok(Nyelv, 210))

        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grbÉletjel, Mondatok(Nyelv, 211))

        ' Slots 212 and 213 each go on a named box and a numbered one (GroupBox2, GroupBox5),
        ' while 214 goes on GroupBox3 alone.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grpÉlőszavasÜzenet, Mondatok(Nyelv, 212))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox2, Mondatok(Nyelv, 212))

        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grpSMS, Mondatok(Nyelv, 213))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox5, Mondatok(Nyelv, 213))

        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox3, Mondatok(Nyelv, 214))

        ' Slots 215 and 216 go on two different boxes. The four-line text goes on
        ' grpFelügyeletiKözpont and the two-line one on GrpFelügyelet1.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grpFelügyeletiKözpont, Mondatok(Nyelv, 215))

        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GrpFelügyelet1, Mondatok(Nyelv, 216))

        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GrpÜgyfélazonosító, Mondatok(Nyelv, 217))
        ' The event-code help 218 is set on both grpNyitáskód and its cmbContactId, so it shows
        ' over the box and over the list.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grpNyitáskód, Mondatok(Nyelv, 218))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.cmbContactId, Mondatok(Nyelv, 218))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.butBejegyzesTorlese, Mondatok(Nyelv, 219))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.butUjBejegyzes, Mondatok(Nyelv, 220))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radEsemeny, Mondatok(Nyelv, 221))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radVisszaall, Mondatok(Nyelv, 222))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.radStatus, Mondatok(Nyelv, 223))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.txbUzenetkod, Mondatok(Nyelv, 224))

        ' Label5's tooltip 225 explains the column headings that Label5 displays from 51.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.Label5, Mondatok(Nyelv, 225))

        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox12, Mondatok(Nyelv, 226))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox19, Mondatok(Nyelv, 227))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox7, Mondatok(Nyelv, 228))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox23, Mondatok(Nyelv, 229))
        ' Text 230 describes all three relay modes, so it goes on both the relay box and the
        ' function box.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox14, Mondatok(Nyelv, 230))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox27, Mondatok(Nyelv, 230))

        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grpPreferalt, Mondatok(Nyelv, 231))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grpIdozites, Mondatok(Nyelv, 232))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox1, Mondatok(Nyelv, 233))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox30, Mondatok(Nyelv, 234))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GrbHangszoro, Mondatok(Nyelv, 235))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GrbMikrofon, Mondatok(Nyelv, 236))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grbJelszó, Mondatok(Nyelv, 237))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox4, Mondatok(Nyelv, 238))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox9, Mondatok(Nyelv, 239))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox11, Mondatok(Nyelv, 240))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox17, Mondatok(Nyelv, 241))
        ' Each call-restriction text is set on both its group box and the checkbox inside it, so
        ' it shows wherever the pointer rests.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox8, Mondatok(Nyelv, 242))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.chkHíváskorlátozás_T, Mondatok(Nyelv, 242))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox10, Mondatok(Nyelv, 243))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.chkHíváskorlátozás_S, Mondatok(Nyelv, 243))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox13, Mondatok(Nyelv, 244))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.chkHíváskorlátozás_E, Mondatok(Nyelv, 244))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox15, Mondatok(Nyelv, 245))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.chkHíváskorlátozás_B, Mondatok(Nyelv, 245))
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.GroupBox24, Mondatok(Nyelv, 246))
        ' grbNyelv gets no caption in this sub. Only its tooltip 247 changes with the language.
        frmLiftCom.ToolTip1.SetToolTip(frmLiftCom.grbNyelv, Mondatok(Nyelv, 247))


    End Sub


End Module
