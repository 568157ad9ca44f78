''' <summary>
''' Every field in this module is shared and process-wide. A VB module compiles to a static class,
''' so any form or routine in the project reads and writes these names without qualification. Each
''' value lasts until the process ends unless some code overwrites it. All the fixed-size arrays
''' below are allocated at their declared upper bounds when the module's type is first touched, so
''' the large ones cost memory even if their feature is never used.
''' </summary>
Module Module1
    ''' <summary>
    ''' A Byte holds 0 through 255. Under VB's default integer overflow checking, storing 256 or
    ''' more in any Byte field of this module throws OverflowException instead of wrapping to 0.
    ''' </summary>
    Public antalspel As Byte
    Public raderaspelfiler As Boolean
    Public spelfiler_reducerade As Boolean
    ''' <summary>
    ''' A Single stores every whole number up to 16,777,216 exactly. A row count of 1,594,325
    ''' therefore round-trips without loss, although the type is floating point.
    ''' </summary>
    Public antalfiltreraderader_kopia As Single
    Public filtreraturader As Boolean
    ''' <summary>
    ''' radnumret_radera below has upper bound 10000, which gives 10,001 slots numbered 0 to 10000.
    ''' A count kept here and used as an index into it must stay at or below 10000.
    ''' </summary>
    Public radnumret_radera_antal As Single
    Public aktiv_radera_rader As Byte
    Public radera_rader_funktion As Byte
    Public proportionalitet As Byte
    Public grafmodul As Byte
    ''' <summary>
    ''' jackpot here and jackpott further down are two separate Single fields. A value written
    ''' through one name is not seen through the other.
    ''' </summary>
    Public jackpot As Single
    ''' <summary>
    ''' Turnover is held as Double here and in the fetched turnover after it, but omsattningen is
    ''' Single. Converting to Single keeps about seven significant digits. For example,
    ''' 12,345,678.9 assigned to omsattningen is stored as 12,345,679.
    ''' </summary>
    Public omsattning As Double
    Public omsattning_hamta As Double
    Public omsattningen As Single
    Public lagett As String
    Public lagtva As String
    Public garantiklick As Boolean
    Public jackpotItems_hamta As String
    Public tipset_tillganligt As String
    ''' <summary>
    ''' The start time is kept as text here, while timerstart and starttiden are Long. These are
    ''' independent fields, so updating one leaves the others at their old values.
    ''' </summary>
    Public starttid As String
    Public redanritatgraf58 As Boolean
    Public sammakupong As Boolean
    Public gratistestversion As Boolean
    Public visapopuppvariabel As Byte
    ''' <summary>
    ''' These are counts for the created-row buffers. skapade_rader_radera and kopplaraden have
    ''' upper bound 300000, so a count used as the next write index must stay at or below 300000.
    ''' Single represents every integer in that range exactly.
    ''' </summary>
    Public skapade_rader_isolera As Single
    Public kopplaraden_mal_radantal As Single
    Public skapade_rader_totalt As Single
    Public skapade_rader_total_ny As Single
    Public antal_reducerase_rader_isoleras As Integer
    ''' <summary>
    ''' The statistik_antalet_kombinationer_* fields are separate from the antalet_kombinationer_*
    ''' fields declared further down. Copying between the two sets takes explicit assignments.
    ''' </summary>
    Public statistik_antalet_kombinationer_grundram As Single
    Public statistik_antalet_kombinationer_utgangsram As Single
    Public statistik_antalet_kombinationer_utgangsram_fast As Single
    Public statistik_antalet_kombinationer_grundram_fast As Single
    Public statistik_totalt_antal_grundramsfilter As Single
    Public statistik_testade_grundramsfilter As Single
    ''' <summary>
    ''' The per-draw statistics arrays have upper bound 6000, which gives 6,001 rows numbered 0 to
    ''' 6000. Any draw index kept in these Integers must stay at or below 6000 before it is used as
    ''' a row index.
    ''' </summary>
    Public statistik_stryktipset_sista As Integer
    Public statistik_europatipset_sista As Integer
    Public nummer_statistik As Integer
    Public sannolikhet_aktiverat As Boolean
    Public sannolikhet_aktiverat_tva As Boolean
    Public knapptryck As Boolean
    Public knapptryck_u As Boolean
    ''' <summary>
    ''' totalvinst is a Double, so a total prize sum keeps every digit. The payout figures below it
    ''' are Single: integers above 16,777,216 are no longer exact, so 16,777,217 is stored as
    ''' 16,777,216, and sums built up in them lose their lowest digits once they pass that size.
    ''' </summary>
    Public totalvinst As Double
    Public jackpott As Single
    Public turningover As Single
    Public extrapangar As Single
    Public poangprodukt_SD As Single
    ''' <summary>
    ''' antalvinnare_min and antalvinnare_max are Integer fields. They are distinct from the
    ''' five-slot Single array antalvinnare declared further down.
    ''' </summary>
    Public antalvinnare_min As Integer
    Public antalvinnare_max As Integer
    Public vinst_min As Single
    Public vinst_max As Single
    Public konfidens As Single
    Public trakbaren As Single
    Public minimini As Single
    Public maximaxi As Single
    Public aktiveradpoangprodukt As Boolean
    ''' <summary>
    ''' garantiradantal is a Single, so fractional values are accepted. Nothing in the declaration
    ''' limits it to whole numbers.
    ''' </summary>
    Public garantiradantal As Single
    Public vinstmin As Single
    Public vinstmax As Single
    Public vinstrader As Single
    Public vinstsd As Integer
    Public oppnaspelilen As Boolean
    Public menytexten As String
    Public aktivkupongnamn As String
    ''' <summary>
    ''' kupong_drawnr is numeric, while the drawnr array below stores strings. Moving a value
    ''' between them needs a conversion, and with a Single any digits beyond about seven are
    ''' rounded.
    ''' </summary>
    Public kupong_drawnr As Single
    Public spelbolag As String
    Public omgang As String
    Public spelobjekt As Byte
    ''' <summary>
    ''' These completion flags start as False and stay False until some code sets them. They are not
    ''' cleared automatically when new input is loaded.
    ''' </summary>
    Public grundramsreduceringklar As Boolean
    Public utgangsramsreduceringklar As Boolean
    ''' <summary>
    ''' reduceringklar and reducering_klar, declared further down, are distinct Boolean fields.
    ''' Setting one leaves the other unchanged.
    ''' </summary>
    Public reduceringklar As Boolean
    Public SPELDAG As String
    Public rattning As Boolean
    Public ratta_rattrad As String
    Public exePath As String
    Public filtrera_statistiska_rader As Byte
    Public anvandare As String
    Public passordet As String
    Public klickaform7 As Byte
    Public licensen As String
    Public valkommen As String
    Public licensutgatt As Boolean
    Public klicken As Byte
    ''' <summary>
    ''' nedrakningen starts at 0 like every numeric module field. It keeps whatever value it was
    ''' last given across operations.
    ''' </summary>
    Public nedrakningen As Integer
    Public starta_nedrakning As Byte
    Public aktivkonverteringstabell As String
    ''' <summary>
    ''' The three filter totals use three different types: Single, Byte and Integer. The Byte one
    ''' caps at 255, while the Integer one reaches 2,147,483,647, so the same count may fit one and
    ''' overflow another.
    ''' </summary>
    Public totalt_antal_utgangsfilter As Single
    Public totalt_antal_grundramsfilter As Byte
    Public totalt_antal_gruppfilter As Integer
    Public testade_utgangsrader As Integer
    Public testade_grupprader As Integer
    ''' <summary>
    ''' timerstart and starttiden are 64-bit. A tick value of around 6.4 × 10^17 fits in a Long but
    ''' would overflow an Integer.
    ''' </summary>
    Public timerstart As Long
    Public antalfilter As Integer
    ''' <summary>
    ''' This Byte counter can reach 255. The output-filter arrays indexed 0 to 250 have 251 slots,
    ''' so a value above 250 used as an index into them raises IndexOutOfRangeException.
    ''' </summary>
    Public antal_hittade_utgangsrader As Byte
    Public aktiv_vy_x As Byte
    Public aktiv_vy_y As Byte
    ''' <summary>
    ''' These three Singles sit beside radnummer_mall_golay, radnummer_mall_fil and
    ''' radnummer_mall_matte, each with upper bound 32000. A count used to index those arrays must
    ''' stay at or below 32000.
    ''' </summary>
    Public rader_mall_golay As Single
    Public rader_mall_fil As Single
    Public rader_mall_matte As Single
    Public senaste_mall As String
    ''' <summary>
    ''' rader_mall is an Integer while its three siblings above are Single. Assigning a fractional
    ''' Single to it rounds to the nearest whole number, with halves going to the even neighbour, so
    ''' 2.5 becomes 2.
    ''' </summary>
    Public rader_mall As Integer
    Public utgangs_gardering_mall As String
    ''' <summary>
    ''' aktivtutgangsfilter is a Byte, but aktivtutgangssystem is an Integer. utgangssystem has
    ''' upper bound 254, while most per-filter arrays stop at 250.
    ''' </summary>
    Public aktivtutgangsfilter As Byte
    Public formular72 As Boolean
    Public starttiden As Long
    ''' <summary>
    ''' activemovex and activemovey are plain Integers with no link to any control. Code that moves
    ''' something on screen has to read and write them itself.
    ''' </summary>
    Public activemovex As Integer
    Public activemovey As Integer
    Public reducering_klar As Boolean
    ''' <summary>
    ''' These Integer bounds all start at 0. A min/max pair that has never been assigned therefore
    ''' describes the single position 0, not an empty range.
    ''' </summary>
    Public klipput_minx As Integer
    Public klipput_maxx As Integer
    Public klipput_miny As Integer
    Public klipput_maxy As Integer
    Public klipput_matcher As Integer
    Public klipput_rader As Integer
    Public klistra_x As Integer
    Public klistra_y As Integer
    Public klipput_antalmatcher As Integer
    Public klipput_antalrader As Integer
    Public xxx As Integer
    Public droppdiffurad As Boolean
    ''' <summary>
    ''' This shared flag keeps its value after a run ends. A True left here is still seen by the
    ''' next reader until some code sets it back to False.
    ''' </summary>
    Public avbryt As Boolean
    ''' <summary>
    ''' This is the private backing store for the HeaderCell property. It can only be reached
    ''' through that property and starts as Nothing.
    ''' </summary>
    Private _HeaderCell As DataGridViewRowHeaderCell
    ''' <summary>
    ''' These three Integer counters are separate from the six fakultet arrays declared further
    ''' down. Each of those arrays has upper bound 2200, so a counter used as an index into one must
    ''' stay at or below 2200.
    ''' </summary>
    Public antalfakultettio As Integer
    Public antalfakultetelva As Integer
    Public antalfakultettolv As Integer
    Public tal1 As Single
    Public enkelraden As String
    Public losenord As Byte
    Public reduceringsraden As String
    Public JUSTNU As Single
    Public flest As Single
    Public antalet As String
    Public spelfil_oppnat As String
    ''' <summary>
    ''' These combination counts duplicate the shape of the statistik_ counts above but are distinct
    ''' storage. Writing one set does not refresh the other.
    ''' </summary>
    Public antalet_kombinationer_grundram As Single
    Public antalet_kombinationer_utgangsram As Single
    Public antalet_kombinationer_utgangsram_fast As Single
    Public antaletfiltreradeusystem As Single
    Public antalet_kombinationer_grundram_fast As Single
    ''' <summary>
    ''' konverteringsgrupper is a Byte while konverteringsintervall is an Integer. A group count
    ''' assigned from a large interval value can overflow the Byte.
    ''' </summary>
    Public konverteringsintervall As Integer
    Public konverteringsgrupper As Byte
    ''' <summary>
    ''' egentabell and tabell_text_konvertering have upper bound 55. An index held in this Byte must
    ''' stay at or below 55 to address them, although the type allows 255.
    ''' </summary>
    Public aktiv_egen_tabell_grundram As Byte
    ''' <summary>
    ''' These four Integers sit beside the Byte arrays sanna_spelfil_ratt_min and
    ''' sanna_spelfil_ratt_max. Copying a value above 255 from here into those arrays overflows.
    ''' </summary>
    Public spelfilen1_sannamin As Integer
    Public spelfilen1_sannamax As Integer
    Public spelfilen2_sannamin As Integer
    Public spelfilen2_sannamax As Integer
    ''' <summary>
    ''' Assigning antalreduceraderader to its _kopia field copies the number, so later changes to
    ''' one do not affect the other. The String arrays ending in _kopia are separate arrays, and
    ''' their contents must be copied element by element or with Array.Copy.
    ''' </summary>
    Public antalreduceraderader As Single
    Public antalreduceraderader_kopia As Single
    ''' <summary>
    ''' utgangssystem allows a first index from 0 to 254. Many parallel per-filter arrays stop at
    ''' 250, so an index of 251 to 254 held here is valid for one family and out of range for the
    ''' other.
    ''' </summary>
    Public aktivtutgangssystem As Integer
    Public aktivtspelobjekt As Integer
    ''' <summary>
    ''' These two Bytes hold one selector each for the base frame. The output frame keeps its own
    ''' per-filter versions in sekvens_filtreringstyp_utgangsram and
    ''' invers_filtreringstyp_utgangsram.
    ''' </summary>
    Public sekvens_grundram_filtreringstyp As Byte
    Public invers_grundram_filtreringstyp As Byte
    ''' <summary>
    ''' These are Byte counters for active output-frame tables, each capped at 255 under overflow
    ''' checking.
    ''' </summary>
    Public antal_poang_aktiv_tabell_utgangsram As Byte
    Public antal_produkt_aktiv_tabell_utgangsram_odds As Byte
    ''' <summary>
    ''' Long is used for the row products because products grow fast. For example, 50,000 × 50,000 =
    ''' 2,500,000,000 is past Integer's limit of 2,147,483,647 but well inside Long's.
    ''' </summary>
    Public Produkt_radantal_odds As Long
    Public antal_produkt_aktiv_tabell_utgangsram As Byte
    Public Produkt_radantal As Long
    Public antal_diff_aktiv_tabell_utgangsram As Byte
    Public licens_sannolikhet As Boolean
    ''' <summary>
    ''' talangen has dimensions 0..2 and 0..5. If this Byte is used as its first index it must stay
    ''' at or below 2.
    ''' </summary>
    Public talangen_nr As Byte
    ''' <summary>
    ''' These are Byte counts for the base-frame lists. filtertyp_grundram and inverstyper_grundram
    ''' stop at 50, while sekvens_grundram and invers_sekvens_grundram stop at 100. A count used as
    ''' an index must respect the matching bound even though Byte allows 255.
    ''' </summary>
    Public antal_filtertyp_grundram As Byte
    Public antal_sekvens_grundram As Byte
    Public antal_inverstyp_grundram As Byte
    Public antal_inverssekvens_grundram As Byte
    ''' <summary>
    ''' kombination_grundram has a first dimension from 0 to 120. A count used as its row index must
    ''' stay at or below 120.
    ''' </summary>
    Public antal_kombinationer_grundram As Byte
    Public sorterade_antal_kombinationer_grundram As Byte
    ''' <summary>
    ''' The base-frame E-tables declared near the end all have a last dimension of 0 to 8, which
    ''' gives nine tables. A Byte selector used as that index must stay at or below 8.
    ''' </summary>
    Public antal_Etecken_aktiv_tabell_grundram As Byte
    Public antal_Etecken_ifoljd_aktiv_tabell_grundram As Byte
    Public antal_Etecken_avstand_aktiv_tabell_grundram As Byte
    Public antal_esekvenstyp_aktiv_tabell_grundram As Byte
    Public antal_esekvenser_aktiv_tabell_grundram As Byte
    ''' <summary>
    ''' These are independent Single values for one graph. Changing min_graf_FT or max_graf_FT does
    ''' not recompute the step or coordinate fields beside them.
    ''' </summary>
    Public min_graf_FT As Single
    Public max_graf_FT As Single
    Public px_graf_FT As Single
    Public xtalet_graf_FT As Single
    Public ytalet_graf_FT As Single
    Public xstegvarde_graf_FT As Single
    Public ystegvarde_graf_ft As Single
    ''' <summary>
    ''' These are Integer limits. etabell_min_sft_poang_grundrgam and
    ''' etabell_max_sft_poang_grundrgam keep per-table Integer limits of the same kind for each of
    ''' the nine tables.
    ''' </summary>
    Public min_sft_poang As Integer
    Public max_sft_poang As Integer
    Public antal_poang_aktiv_tabell_grundram As Byte
    ''' <summary>
    ''' This is a second set of graph fields with the fat_ prefix, shaped like the set above. The
    ''' two graphs can hold different ranges at once, and each set must be kept consistent on its
    ''' own.
    ''' </summary>
    Public fat_min_graf_FT As Single
    Public fat_max_graf_FT As Single
    Public fat_px_graf_FT As Single
    Public fat_xtalet_graf_FT As Single
    Public fat_ytalet_graf_FT As Single
    Public fat_xstegvarde_graf_FT As Single
    Public fat_ystegvarde_graf_ft As Single
    Public fat_min_fat_poang As Integer
    Public fat_max_fat_poang As Integer
    Public antal_poangdiff_aktiv_tabell_grundram As Byte
    Public diffmini As Single
    Public antal_produkt_aktiv_tabell_grundram As Byte
    Public antal_einverstyp_aktiv_tabell_grundram As Byte
    Public antal_einverstypa_aktiv_tabell_grundram As Byte
    Public antal_einverser_aktiv_tabell_grundram As Byte
    ''' <summary>
    ''' This counter is an Integer while the neighbouring antal_*_aktiv_tabell_grundram counters are
    ''' Byte. It alone can hold values above 255.
    ''' </summary>
    Public antal_Etecken_uppkomst_aktiv_tabell_grundram As Integer
    ''' <summary>
    ''' These are single-value group settings. The per-group arrays they select from, such as
    ''' grupp_min and grupp_max, have upper bound 250, and the floating-group arrays have upper
    ''' bound 4.
    ''' </summary>
    Public flytande_grupper_totalsumma_aktiv As Boolean
    Public aktivgrupprad As Byte
    Public aktivfiltergrupptyp As Integer
    Public aktivfiltergruppnr As Integer
    Public aktiv_enkelrad_grupp As String
    Public grupp_true As Byte
    ''' <summary>
    ''' The minimum, maximum and current sums are held as separate Integers. Nothing in their
    ''' declarations keeps the current value between the two limits.
    ''' </summary>
    Public grupper_summa As Integer
    Public grupper_summa_min As Integer
    Public grupper_summa_max As Integer
    Public grupper_flytande_min_summa As Integer
    Public grupper_flytande_max_summa As Integer
    Public grupper_summa_aktiv As Byte
    ''' <summary>
    ''' The dimensions 0..13 by 0..2 give 42 Boolean cells, all False until set.
    ''' </summary>
    Public korrigeradodds(13, 2) As Boolean
    ''' <summary>
    ''' The 1,594,325 string references alone take about 12.75 MB in a 64-bit process (8 bytes
    ''' each), before any string is stored. Every (1594324) String array in this module costs the
    ''' same.
    ''' </summary>
    Public filtreraderader_kopia(1594324) As String
    ''' <summary>
    ''' This array has 10,001 slots. It is sized independently of the million-row arrays, so it
    ''' cannot hold one entry per row of those.
    ''' </summary>
    Public radnumret_radera(10000) As String
    ''' <summary>
    ''' The upper bound 13 gives 14 slots, 0 through 13. The same holds for every (13) array here.
    ''' </summary>
    Public rader_tecken_ratt(13) As Boolean
    Public finns_rad(250) As Boolean
    Public prop(3) As Byte
    ''' <summary>
    ''' These six String arrays share upper bound 8. The same index in each addresses the same
    ''' entry, so they must be filled and read in step.
    ''' </summary>
    Public spel_tillganglig(8) As String
    Public rolloverIn(8) As String
    Public extraMoney(8) As String
    Public openTime(8) As String
    Public closeTime(8) As String
    Public turnover(8) As String
    ''' <summary>
    ''' These two arrays each have 100,001 Single slots. Their size is independent of the row
    ''' arrays, so code indexing them by a row number must keep that number at or below 100000.
    ''' </summary>
    Public poang_grund_xvarde(100000) As Single
    Public poang_urad_xvarde(100000) As Single
    Public antal_tecken_isolera(13) As Boolean
    ''' <summary>
    ''' The string array has upper bound 350000 but Isolera_sortering_nr only 300000. An index
    ''' shared between them is valid for both only up to 300000.
    ''' </summary>
    Public skapader_rader_Isolera_sortering(350000) As String
    Public Isolera_sortering_nr(300000) As Single
    Public pagaende(13) As Boolean
    ''' <summary>
    ''' These are eight parallel arrays of 251 Singles. The four with the _odds suffix mirror the
    ''' four without it, and a minimum and its maximum share the same index.
    ''' </summary>
    Public produkt_min_filtrering(250) As Single
    Public produkt_max_filtrering(250) As Single
    Public produkt_min_Numeric_filtrering(250) As Single
    Public produkt_max_Numeric_filtrering(250) As Single
    Public produkt_min_filtrering_odds(250) As Single
    Public produkt_max_filtrering_odds(250) As Single
    Public produkt_min_Numeric_filtrering_odds(250) As Single
    Public produkt_max_Numeric_filtrering_odds(250) As Single
    ''' <summary>
    ''' 300,001 × 14 = 4,200,014 string references, about 33.6 MB in a 64-bit process. The _ny twin
    ''' below doubles that. The second index runs from 0 to 13.
    ''' </summary>
    Public skapade_rader_radera(300000, 13) As String
    Public skapade_rader_radera_ny(300000, 13) As String
    ''' <summary>
    ''' These 300,001-slot arrays match the first dimension of skapade_rader_radera, so the same row
    ''' index is valid in all of them up to 300000.
    ''' </summary>
    Public kopplaraden(300000) As String
    Public reduceradrad(300000) As String
    Public reduceradrad_ny(300000) As String
    ''' <summary>
    ''' mangdgrupp and grupplada share dimensions 0..10 by 0..5. grupplada_min and grupplada_max
    ''' have bound 5, matching their second dimension.
    ''' </summary>
    Public mangdgrupp(10, 5) As Byte
    Public grupplada(10, 5) As Boolean
    Public grupplada_min(5) As Byte
    Public grupplada_max(5) As Byte
    ''' <summary>
    ''' This is 251 × 121 × 4 = 121,484 Byte cells, the same shape as kombination_utgangssystem
    ''' further down. Copying between the two works cell by cell or with Array.Copy, because their
    ''' lengths are equal.
    ''' </summary>
    Public statistik_kombination_utgangssystem(250, 120, 3) As Byte
    Public statistik_antal_kombinationer_utgangssystem(250) As Byte
    ''' <summary>
    ''' This is 251 × 15 × 15 × 15 = 847,125 Boolean cells, about 0.85 MB. The shape matches
    ''' sorterade_kombinationer_utgangssystem further down.
    ''' </summary>
    Public statistik_sorterade_kombinationer_utgangssystem(250, 14, 14, 14) As Boolean
    Public statistik_sorterade_antal_kombinationer_utgangssystem(250) As Byte
    ''' <summary>
    ''' These three arrays share upper bound 1594324 with the other row-sized arrays, so one row
    ''' index addresses the same slot in each.
    ''' </summary>
    Public statistik_filtreradenkelrad(1594324) As String
    Public statistik_full_filtreradenkelrad(1594324) As String
    Public statistik_reducerad_rad(1594324) As Boolean
    ''' <summary>
    ''' This is the first of a block of per-draw statistics for one game, each row indexed 0 to
    ''' 6000. The (6000, 13) arrays add a second index from 0 to 13, and the (6000, 13, 3) arrays
    ''' add a third from 0 to 3.
    ''' </summary>
    Public statistik_postnr_stryktipset(6000) As String
    Public statistik_speltyp_stryktipset(6000) As String
    Public statistik_rattrad_stryktipset(6000, 13) As String
    Public statistik_Match_nr_stryktipset(6000, 13) As String
    ''' <summary>
    ''' Each (6000, 13, 3) String array holds 6,001 × 14 × 4 = 336,056 references. All cells start
    ''' as Nothing until statistics are loaded.
    ''' </summary>
    Public statistik_SFT_stryktipset(6000, 13, 3) As String
    Public statistik_ODDS_Stryktipset(6000, 13, 3) As String
    Public statistik_STARTODDS_stryktipset(6000, 13, 3) As String
    Public statistik_stryktipset_hemmalag(6000, 13) As String
    Public statistik_stryktipset_bortalag(6000, 13) As String
    Public statistik_stryktipset_hemmalag_mal(6000, 13) As String
    Public statistik_stryktipset_bortalag_mal(6000, 13) As String
    Public statistik_datum_stryktipset(6000) As String
    Public statistik_vecka_stryktipset(6000) As String
    Public statistik_spelnummer_stryktipset(6000) As String
    ''' <summary>
    ''' This block mirrors the stryktipset block above with identical shapes. A loader or reader for
    ''' one game can be repeated for the other with the same loop limits.
    ''' </summary>
    Public statistik_postnr_europatipset(6000) As String
    Public statistik_speltyp_europatipset(6000) As String
    Public statistik_rattrad_europatipset(6000, 13) As String
    Public statistik_Match_nr_europatipset(6000, 13) As String
    Public statistik_SFT_europatipset(6000, 13, 3) As String
    ''' <summary>
    ''' This Integer array sits inside the europatipset block but has no game suffix. It is sized 0
    ''' to 6000 like the rows of both games.
    ''' </summary>
    Public statistik_aktiv_enkelrad(6000) As Integer
    Public statistik_ODDS_europatipset(6000, 13, 3) As String
    Public statistik_STARTODDS_europatipset(6000, 13, 3) As String
    ''' <summary>
    ''' This array follows the (6000, 13) shape. Its name is used as it stands.
    ''' </summary>
    Public statistik_stryktipset_europatipset(6000, 13) As String
    Public statistik_europatipset_hemmalag(6000, 13) As String
    Public statistik_europatipset_bortalag(6000, 13) As String
    Public statistik_europatipset_hemmalag_mal(6000, 13) As String
    Public statistik_europatipset_bortalag_mal(6000, 13) As String
    Public statistik_datum_europatipset(6000) As String
    Public statistik_vecka_europatipset(6000) As String
    Public statistik_spelnummer_europatipset(6000) As String
    ''' <summary>
    ''' Six flags with bound 5 line up with the second dimension of sannolikhet, which also runs 0
    ''' to 5.
    ''' </summary>
    Public aktiv_sannolikhet_nr(5) As Boolean
    Public sannolikhet(2, 5) As Single
    ''' <summary>
    ''' startodds is a Double, while strtodds_varde further down is a Byte with a larger shape
    ''' (0..15 by 0..3). Moving values between them truncates fractions and overflows above 255.
    ''' </summary>
    Public startodds(13, 3) As Double
    ''' <summary>
    ''' These three sorted arrays have different upper bounds: 6561, 1594330 and 1594323. A loop
    ''' limit written for one cannot be reused for another without checking its bound.
    ''' </summary>
    Public xvarde_sannolikhet_sorterat_topptips(6561) As Single
    Public xvarde_sannolikhet_sorterat(1594330) As Single
    Public xvarde_sannolikhet_sorterat_sann(1594323) As Single
    ''' <summary>
    ''' Each (6000, 4) array gives five columns per draw. The count arrays share that shape with the
    ''' amount arrays, so the same draw and column index pair them.
    ''' </summary>
    Public statistik_utdelning_stryktipset(6000, 4) As String
    Public statistik_utdelning_stryktipset_antal(6000, 4) As String
    Public statistik_utdelning_europatipset(6000, 4) As String
    Public statistik_utdelning_europatipset_antal(6000, 4) As String
    Public statistik_omsattning_europatipset(6000) As String
    Public statistik_omsattning_stryktipset(6000) As String
    ''' <summary>
    ''' 6,001 × 14 × 4 × 16 = 5,376,896 Byte cells, about 5.4 MB, allocated whether or not
    ''' statistics are ever loaded.
    ''' </summary>
    Public statistik_tabeller(6000, 13, 3, 15) As Byte
    ''' <summary>
    ''' These heading arrays share upper bound 250 with textmassa_urad and rubrik_textmassa_urad
    ''' further down. The _aktiv Boolean arrays flag the same indexes.
    ''' </summary>
    Public klipput_rubrik_textmassa_urad(250) As String
    Public klipput_rubrik_textmassa_urad_aktiv(250) As Boolean
    Public rubrik_textmassa_urad_aktiv(250) As Boolean
    Public antalspelkuponger(6) As Byte
    ''' <summary>
    ''' .NET stores rectangular arrays row by row, with the last index varying fastest. garantier(2,
    ''' 10) therefore lies at flat offset 2 × 1,594,331 + 10 = 3,188,672. The whole array is
    ''' 7,971,655 Singles, about 31.9 MB.
    ''' </summary>
    Public garantier(4, 1594330) As Single
    ''' <summary>
    ''' 15 × 15 × 5 = 1,125 string cells, all Nothing until filled.
    ''' </summary>
    Public mall(14, 14, 4) As String
    Public aktivtformular(150) As Boolean
    ''' <summary>
    ''' These three arrays have 21 slots each and are parallel. The same index gives a coupon's
    ''' name, number and address entry.
    ''' </summary>
    Public kupongnamn(20) As String
    Public kupongnr(20) As String
    Public kupongurl(20) As String
    ''' <summary>
    ''' The per-match arrays here run 0 to 15, while rattrad runs 0 to 14 and senastetabell 0 to 13.
    ''' A match index valid here is not automatically valid in those.
    ''' </summary>
    Public matchstart(15) As String
    Public matchid(15) As String
    Public lottade(15, 3) As String
    Public hemmalag(15) As String
    Public bortalag(15) As String
    ''' <summary>
    ''' SFT is an Integer table, while FAT and strtodds_varde are Byte tables of the same shape. A
    ''' value above 255 fits SFT but overflows when copied into either Byte table.
    ''' </summary>
    Public SFT(15, 3) As Integer
    Public TTT(15, 3) As String
    Public strtodds_varde(15, 3) As Byte
    Public Odds(15, 3) As String
    Public FAT(15, 3) As Byte
    ''' <summary>
    ''' Dimension order differs between tables. This one and poangsumma_utgangsram put the 0..3
    ''' dimension second and 0..14 third, while the poangtabell_ tables put 0..14 second and 0..4
    ''' third. Swapping the indexes raises IndexOutOfRangeException once the value passes 3 or 4.
    ''' </summary>
    Public e_odds_antal_utgangsram(250, 3, 14) As Single
    Public reduceradegentabell(14, 3) As Integer
    Public avslutadmatch(13) As Boolean
    Public senastetabell(13, 3) As String
    Public senaste_resultat(13, 3) As String
    Public malresultat(13, 2) As String
    ''' <summary>
    ''' utdelning and antalvinnare each have five Single slots numbered 0 to 4. The same index pairs
    ''' an amount with a count.
    ''' </summary>
    Public utdelning(4) As Single
    Public antalvinnare(4) As Single
    Public abc123(13, 3) As Single
    Public drawnr(13) As String
    Public powerplay_drawnr(10) As String
    ''' <summary>
    ''' garanter has 1,595,325 slots, 1,000 more than the first dimension of garantiTAB. Code that
    ''' walks both with one index must stop at the smaller bound.
    ''' </summary>
    Public garanter(1595324) As Single
    Public filterattningen(500) As String
    Public textmassa_urad(250) As String
    Public rubrik_textmassa_urad(250) As String
    ''' <summary>
    ''' The sannolikhet and utdelning_sannolikhet arrays come in three families with bounds 100, 300
    ''' and 1300. Within a family, the min, max and rad_ arrays share a bound, so one index
    ''' addresses all three.
    ''' </summary>
    Public rad_sannolikhetstryktipset(100) As Single
    Public rad_sannolikheteuropatipset(300) As Single
    Public rad_sannolikhettopptipset(1300) As Single
    ''' <summary>
    ''' These are Object arrays, so each stored number is boxed as a separate heap object. Values
    ''' read back are typed Object and need a conversion such as CSng for typed arithmetic.
    ''' </summary>
    Public utdelning_sannolikhet_minstryktipset(100) As Object
    Public utdelning_sannolikhet_maxstryktipset(100) As Object
    Public utdelning_sannolikhet_mineuropatipset(300) As Object
    Public utdelning_sannolikhet_maxeuropatipset(300) As Object
    Public utdelning_sannolikhet_mintopptipset(1300) As Object
    Public utdelning_sannolikhet_maxtopptipset(1300) As Object
    ''' <summary>
    ''' These 14 × 4 tables share the (13, 3) shape. Cells with the same indexes can be combined
    ''' directly across them, and the Byte ones overflow above 255 while usystem_tabell, an Integer,
    ''' does not.
    ''' </summary>
    Public sft_storl(13, 3) As Byte
    Public grundram_tabell(13, 3) As Byte
    Public usystem_tabell(13, 3) As Integer
    Public reducering_tabell(13, 3) As Byte
    Public kopierar_ratta_raden(13, 3) As Boolean
    Public kopplagrundram(13, 3) As Boolean
    Public grundram_koppla_radera(13, 3) As Boolean
    Public aktivkupong(2) As Byte
    ''' <summary>
    ''' This is 255 × 15 × 5 Boolean cells. The first dimension goes up to 254, four past the 250
    ''' used by most output-filter arrays.
    ''' </summary>
    Public utgangssystem(254, 14, 4) As Boolean
    ''' <summary>
    ''' rattrad has four columns (0..3) and rattresultat three (0..2), over the same 15 rows.
    ''' </summary>
    Public rattrad(14, 3) As String
    Public rattresultat(14, 2) As String
    ''' <summary>
    ''' The goal tables have 41 rows and the team tables 81, all with 15 columns numbered 0 to 14.
    ''' Row indexes are not interchangeable between the two sizes.
    ''' </summary>
    Public HEMMALAGMAL_STATISTIK(40, 14) As String
    Public BORTALAGMAL_STATISTIK(40, 14) As String
    Public HEMMALAG_STATISTIK(80, 14) As String
    Public BORTALAG_STATISTIK(80, 14) As String
    Public hemmaseger_hemma_STATISTIK(30, 14) As String
    ''' <summary>
    ''' These four arrays share a first bound of 32000. radnummer_mall adds a second index from 0 to
    ''' 13, so one row number addresses entries in all four.
    ''' </summary>
    Public radnummer_mall_golay(32000) As String
    Public radnummer_mall_fil(32000) As String
    Public radnummer_mall_matte(32000) As String
    Public radnummer_mall(32000, 13) As String
    Public utgangs_intervallgardering_mall(13) As Boolean
    ''' <summary>
    ''' 1,594,324 × 5 = 7,971,620 Object references, about 63.8 MB in a 64-bit process, plus one
    ''' boxed object for every numeric cell that is filled.
    ''' </summary>
    Public procent_per_match(1594323, 4) As Object
    Public reduceringsram(13, 3, 2) As Boolean
    Public valda(203) As String
    Public klipput_matris(250, 13, 3) As Boolean
    ''' <summary>
    ''' There are six Integer arrays of 2,201 slots each, independent of one another. Each must be
    ''' filled before it is read, since all start at 0.
    ''' </summary>
    Public fakultettioett(2200) As Integer
    Public fakultettiotva(2200) As Integer
    Public fakultettiotre(2200) As Integer
    Public fakultetelvaett(2200) As Integer
    Public fakultetelvatva(2200) As Integer
    Public fakultettolvett(2200) As Integer
    ''' <summary>
    ''' This 15 × 4 table is Double, unlike the Byte and Single E-tables of the base frame.
    ''' </summary>
    Public etabell_poangsort_aktivtabell(14, 3) As Double
    ''' <summary>
    ''' 2 × 27 × 313 × 2,289 = 38,688,678 Singles, which needs one contiguous allocation of about
    ''' 154.8 MB when the module is first touched.
    ''' </summary>
    Public garantinnet(1, 26, 312, 2288) As Single
    ''' <summary>
    ''' Here the five values of one row are adjacent: garantiTAB(10, 2) lies at flat offset 10 × 5 +
    ''' 2 = 52. That is the opposite layout to garantier above.
    ''' </summary>
    Public garantiTAB(1594324, 4) As Single
    ''' <summary>
    ''' Each Boolean array of 1,594,325 slots takes about 1.6 MB and starts all False. The Single
    ''' arrays of that size take about 6.4 MB and start at 0.
    ''' </summary>
    Public GARANTIKONTROLL(1594324) As Boolean
    Public antal_tackningar(1594324) As Single
    Public antal_tackningar_totalt(1594324) As Single
    Public blockade_rader(1594324) As Boolean
    Public grund_tackningar(1594324) As Single
    Public tackta_rader(1594324) As Boolean
    Public grund_tackta_rader(1594324) As Boolean
    ''' <summary>
    ''' enkelrad stores strings while enkelrad_nr stores Singles of the same length. The same index
    ''' pairs a row's text with its number.
    ''' </summary>
    Public enkelrad(1594324) As String
    Public enkelrad_nr(1594324) As Single
    Public filtreradenkelrad_usystem_sortera(1594324) As String
    ''' <summary>
    ''' flytande_gruppfilter is 5 × 31 Booleans. flytande_filter_min and flytande_filter_max have
    ''' bound 4, matching its first dimension, and are Byte, so each limit is at most 255.
    ''' </summary>
    Public flytande_gruppfilter(4, 30) As Boolean
    Public flytande_filter_min(4) As Byte
    Public flytande_filter_max(4) As Byte
    Public grupp_ok(250) As Boolean
    Public grundram(14, 3) As Boolean
    ''' <summary>
    ''' egentabell, tabell_text_konvertering and the last dimension of egentabell_konvertering all
    ''' share the bound 55. An index from 0 to 55 addresses the same entry in each.
    ''' </summary>
    Public egentabell(55, 3) As Integer
    Public egentabell_konvertering(15, 3, 55) As Integer
    Public tabell_text_konvertering(55) As String
    Public grundramgardering(3) As Byte
    Public konverteratabellok(4) As Boolean
    ''' <summary>
    ''' These three String arrays and the Boolean filtreradenkelrad_nr share the row bound 1594324,
    ''' so one index is valid in all of them.
    ''' </summary>
    Public filtreradenkelrad(1594324) As String
    Public filtreradenkelrad_usystem(1594324) As String
    Public filtreradenkelrad_usystem_byte(1594324) As String
    ''' <summary>
    ''' antal_tvingat stores a Byte count for each of 251 slots. aktivt_tvingatfilter gives each
    ''' slot 251 entries, so a count above 250 used as an index overruns the row.
    ''' </summary>
    Public antal_tvingat(250) As Byte
    Public aktivt_tvingatfilter(250, 250) As Byte
    Public filtreradenkelrad_nr(1594324) As Boolean
    ''' <summary>
    ''' startintervall and stopintervall have 43 slots each and are parallel. Interval k runs from
    ''' startintervall(k) to stopintervall(k).
    ''' </summary>
    Public startintervall(42) As Integer
    Public stopintervall(42) As Integer
    ''' <summary>
    ''' The first bound here is 1594322, two below the other row arrays. 1,594,323 × 3 gives
    ''' 4,782,969 string references, about 38.3 MB in a 64-bit process.
    ''' </summary>
    Public enklaraderna(1594322, 2) As String
    ''' <summary>
    ''' These three-slot arrays share bound 2, so indexes 0, 1 and 2 are valid. tabortspelfil adds a
    ''' first dimension from 0 to 3.
    ''' </summary>
    Public spelfil_adress(2) As String
    Public aktivratt(13, 2) As Boolean
    Public aktiveraspelfil(2) As Boolean
    Public tabortspelfil(3, 2) As Boolean
    Public antalratt_spelfil1_min(13) As Integer
    Public antalratt_spelfil1_max(13) As Integer
    Public antalratt_spelfil2_min(13) As Integer
    Public antalratt_spelfil2_max(13) As Integer
    Public sanna_spelfil_ratt_min(2) As Byte
    Public sanna_spelfil_ratt_max(2) As Byte
    Public antal_rader_spelfiler(2) As Integer
    ''' <summary>
    ''' There are 10,001 rows with three columns, and the column is the second index.
    ''' antal_rader_spelfiler keeps one Integer per column, with the same bound 2.
    ''' </summary>
    Public Spelfils_enkelrad(10000, 2) As String
    ''' <summary>
    ''' reduceradenkelrad and its _kopia twin are separate million-slot arrays. Writing one does not
    ''' change the other.
    ''' </summary>
    Public reduceradenkelrad(1594324) As String
    Public reduceradenkelrad_kopia(1594324) As String
    ''' <summary>
    ''' utgangsfilter and utgangsfilter_grupp are each 251 × 251 = 63,001 Bytes, and each cell caps
    ''' at 255. filter holds one Boolean per first index.
    ''' </summary>
    Public filter(250) As Boolean
    Public utgangsfilter(250, 250) As Byte
    Public utgangsfilter_grupp(250, 250) As Byte
    Public reducerad_rad(1594324) As Boolean
    Public blockadenkelrad(1594324) As Boolean
    ''' <summary>
    ''' These eight String arrays of 251 slots are parallel. The same index addresses one entry of
    ''' each kind.
    ''' </summary>
    Public textbox_stgande(250) As String
    Public textbox_utgang_tecken(250) As String
    Public textbox_utgang_foljd(250) As String
    Public textbox_poangsumma(250) As String
    Public textbox_diff1(250) As String
    Public textbox_diff2(250) As String
    Public textbox_produktsumma(250) As String
    Public textbox_produktsumma_odds(250) As String
    ''' <summary>
    ''' This layout recurs through the output-filter block: a (250, 14) Boolean array gives each of
    ''' 251 slots 15 flags numbered 0 to 14. A (250, 3) _tecken array adds four flags, and a (250)
    ''' _typning array adds one flag per slot.
    ''' </summary>
    Public antalutips_utgangssystem(250, 14) As Boolean
    Public antalutips_utgangssystem_ettor(250, 14) As Boolean
    Public antalutips_utgangssystem_kryss(250, 14) As Boolean
    Public antalutips_utgangssystem_tvaor(250, 14) As Boolean
    Public antalutips_utgangssystem_ekt(250, 14) As Boolean
    Public antalutips_utgangssystem_tecken(250, 3) As Boolean
    Public antalutips_utgangssystem_tecken_ekt(250, 3) As Boolean
    ''' <summary>
    ''' Each foljder family keeps its own (250, 14) flags and _typning flag. The families are
    ''' separate arrays, so setting one family's flags does not affect another's.
    ''' </summary>
    Public antalfoljder_utgangssystem(250, 14) As Boolean
    Public antalfoljder_utgangssystem_tecken(250, 3) As Boolean
    Public antalfoljder_utgangssystem_typning(250) As Boolean
    Public antalfoljderettor_utgangssystem(250, 14) As Boolean
    Public antalfoljderettor_utgangssystem_typning(250) As Boolean
    Public antalfoljderkryss_utgangssystem(250, 14) As Boolean
    Public antalfoljderkryss_utgangssystem_typning(250) As Boolean
    Public antalfoljdertvaor_utgangssystem(250, 14) As Boolean
    Public antalfoljdertvaor_utgangssystem_typning(250) As Boolean
    Public antalfoljderekt_utgangssystem(250, 14) As Boolean
    Public antalfoljderekt_utgangssystem_tecken(250, 3) As Boolean
    Public antalfoljderekt_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The lucka arrays follow the same (250, 14), (250, 3) and (250) pattern as the other count
    ''' families, with one variant for each of the suffixes ettor, kryss, tvaor and ekt.
    ''' </summary>
    Public antallucka_utgangssystem(250, 14) As Boolean
    Public antallucka_utgangssystem_tecken(250, 3) As Boolean
    Public antallucka_utgangssystem_typning(250) As Boolean
    Public antallucka_utgangssystem_ettor(250, 14) As Boolean
    Public antallucka_utgangssystem_ettor_typning(250) As Boolean
    Public antallucka_utgangssystem_kryss(250, 14) As Boolean
    Public antallucka_utgangssystem_kryss_typning(250) As Boolean
    Public antallucka_utgangssystem_tvaor(250, 14) As Boolean
    Public antallucka_utgangssystem_tvaor_typning(250) As Boolean
    Public antallucka_utgangssystem_ekt(250, 14) As Boolean
    Public antallucka_utgangssystem_ekt_tecken(250, 3) As Boolean
    Public antallucka_utgangssystem_ekt_typning(250) As Boolean
    ''' <summary>
    ''' Going down this block, the second bound of each Boolean array is 14, 6, 4, 3, 2, 2, 1, 1, 1,
    ''' 1, 1, 1, 1. From the second array on, the bound equals 13 divided by the array's position,
    ''' rounded down. Each array is paired with a (250) lucka flag and a (250) _typning flag.
    ''' </summary>
    Public antal_serie_ettor_singlar_utgangssystem(250, 14) As Boolean
    Public antal_serie_ettor_lucka_singlar(250) As Boolean
    Public antal_serie_ettor_singlar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_ettor_lucka_dubbletter(250) As Boolean
    Public antal_serie_ettor_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_ettor_lucka_tripplar(250) As Boolean
    Public antal_serie_ettor_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_ettor_lucka_fyrlingar(250) As Boolean
    Public antal_serie_ettor_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_ettor_lucka_femlingar(250) As Boolean
    Public antal_serie_ettor_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_ettor_lucka_sexlingar(250) As Boolean
    Public antal_serie_ettor_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_ettor_lucka_sjulingar(250) As Boolean
    Public antal_serie_ettor_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_ettor_lucka_attlingar(250) As Boolean
    Public antal_serie_ettor_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_ettor_lucka_niolingar(250) As Boolean
    Public antal_serie_ettor_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_ettor_lucka_tiolingar(250) As Boolean
    Public antal_serie_ettor_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_ettor_lucka_elvingar(250) As Boolean
    Public antal_serie_ettor_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_ettor_lucka_tolvingar(250) As Boolean
    Public antal_serie_ettor_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_ettor_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_ettor_lucka_trettlingar(250) As Boolean
    Public antal_serie_ettor_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The kryss block repeats the ettor block's thirteen bounds exactly. It is kept in separately
    ''' named arrays, so a routine written for one block must be repeated with the other names.
    ''' </summary>
    Public antal_serie_kryss_singlar_utgangssystem(250, 14) As Boolean
    Public antal_serie_kryss_lucka_singlar(250) As Boolean
    Public antal_serie_kryss_singlar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_kryss_lucka_dubbletter(250) As Boolean
    Public antal_serie_kryss_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_kryss_lucka_tripplar(250) As Boolean
    Public antal_serie_kryss_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_kryss_lucka_fyrlingar(250) As Boolean
    Public antal_serie_kryss_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_kryss_lucka_femlingar(250) As Boolean
    Public antal_serie_kryss_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_kryss_lucka_sexlingar(250) As Boolean
    Public antal_serie_kryss_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_kryss_lucka_sjulingar(250) As Boolean
    Public antal_serie_kryss_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_kryss_lucka_attlingar(250) As Boolean
    Public antal_serie_kryss_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_kryss_lucka_niolingar(250) As Boolean
    Public antal_serie_kryss_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_kryss_lucka_tiolingar(250) As Boolean
    Public antal_serie_kryss_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_kryss_lucka_elvingar(250) As Boolean
    Public antal_serie_kryss_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_kryss_lucka_tolvingar(250) As Boolean
    Public antal_serie_kryss_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_kryss_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_kryss_lucka_trettlingar(250) As Boolean
    Public antal_serie_kryss_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The tvaor block has the same thirteen-step bounds as the ettor and kryss blocks and starts
    ''' all False.
    ''' </summary>
    Public antal_serie_tvaor_singlar_utgangssystem(250, 14) As Boolean
    Public antal_serie_tvaor_lucka_singlar(250) As Boolean
    Public antal_serie_tvaor_singlar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_tvaor_lucka_dubbletter(250) As Boolean
    Public antal_serie_tvaor_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_tvaor_lucka_tripplar(250) As Boolean
    Public antal_serie_tvaor_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_tvaor_lucka_fyrlingar(250) As Boolean
    Public antal_serie_tvaor_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_tvaor_lucka_femlingar(250) As Boolean
    Public antal_serie_tvaor_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_tvaor_lucka_sexlingar(250) As Boolean
    Public antal_serie_tvaor_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_tvaor_lucka_sjulingar(250) As Boolean
    Public antal_serie_tvaor_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_tvaor_lucka_attlingar(250) As Boolean
    Public antal_serie_tvaor_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_tvaor_lucka_niolingar(250) As Boolean
    Public antal_serie_tvaor_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_tvaor_lucka_tiolingar(250) As Boolean
    Public antal_serie_tvaor_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_tvaor_lucka_elvingar(250) As Boolean
    Public antal_serie_tvaor_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_tvaor_lucka_tolvingar(250) As Boolean
    Public antal_serie_tvaor_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_tvaor_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_tvaor_lucka_trettlingar(250) As Boolean
    Public antal_serie_tvaor_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The 1x2 block uses the same thirteen bounds as the three blocks above.
    ''' </summary>
    Public antal_serie_1x2_singlar_utgangssystem(250, 14) As Boolean
    Public antal_serie_1x2_lucka_singlar(250) As Boolean
    Public antal_serie_1x2_singlar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_1x2_lucka_dubbletter(250) As Boolean
    Public antal_serie_1x2_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_1x2_lucka_tripplar(250) As Boolean
    Public antal_serie_1x2_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_1x2_lucka_fyrlingar(250) As Boolean
    Public antal_serie_1x2_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_1x2_lucka_femlingar(250) As Boolean
    Public antal_serie_1x2_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_1x2_lucka_sexlingar(250) As Boolean
    Public antal_serie_1x2_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_lucka_sjulingar(250) As Boolean
    Public antal_serie_1x2_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_lucka_attlingar(250) As Boolean
    Public antal_serie_1x2_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_lucka_niolingar(250) As Boolean
    Public antal_serie_1x2_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_lucka_tiolingar(250) As Boolean
    Public antal_serie_1x2_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_lucka_elvingar(250) As Boolean
    Public antal_serie_1x2_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_lucka_tolvingar(250) As Boolean
    Public antal_serie_1x2_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_lucka_trettlingar(250) As Boolean
    Public antal_serie_1x2_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' This _FAT block uses shorter bounds: 7, 4, 3, 2, 2, 2, 1 and then 1 to the end. A count
    ''' index valid in the plain 1x2 block, for example 6 in the second array, is out of range here.
    ''' The first array is spelled antal_serie_1x2_siglar_utgangssystem_FAT.
    ''' </summary>
    Public antal_serie_1x2_siglar_utgangssystem_FAT(250, 7) As Boolean
    Public antal_serie_1x2_singlar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_dubbletter_utgangssystem_FAT(250, 4) As Boolean
    Public antal_serie_1x2_dubbletter_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_tripplar_utgangssystem_FAT(250, 3) As Boolean
    Public antal_serie_1x2_tripplar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_fyrlingar_utgangssystem_FAT(250, 2) As Boolean
    Public antal_serie_1x2_fyrlingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_femlingar_utgangssystem_FAT(250, 2) As Boolean
    Public antal_serie_1x2_femlingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_sexlingar_utgangssystem_FAT(250, 2) As Boolean
    Public antal_serie_1x2_sexlingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_sjulingar_utgangssystem_FAT(250, 1) As Boolean
    Public antal_serie_1x2_sjulingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_attlingar_utgangssystem_FAT(250, 1) As Boolean
    Public antal_serie_1x2_attlingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_niolingar_utgangssystem_FAT(250, 1) As Boolean
    Public antal_serie_1x2_niolingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_tiolingar_utgangssystem_FAT(250, 1) As Boolean
    Public antal_serie_1x2_tiolingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_elvingar_utgangssystem_FAT(250, 1) As Boolean
    Public antal_serie_1x2_elvingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_tolvingar_utgangssystem_FAT(250, 1) As Boolean
    Public antal_serie_1x2_tolvingar_utgangssystem_typning_FAT(250) As Boolean
    Public antal_serie_1x2_trettlingar_utgangssystem_FAT(250, 1) As Boolean
    Public antal_serie_1x2_trettlingar_utgangssystem_typning_FAT(250) As Boolean
    ''' <summary>
    ''' 251 × 4 Boolean flags, all False until set.
    ''' </summary>
    Public antal_serie_1x2_FAT_sortering(250, 3) As Boolean
    ''' <summary>
    ''' The urad block restores the thirteen bounds 14, 6, 4, 3, 2, 2, 1 … 1 used by the non-_FAT
    ''' blocks.
    ''' </summary>
    Public antal_serie_1x2_uradsinglar_utgangssystem(250, 14) As Boolean
    Public antal_serie_1x2_uradlucka_singlar(250) As Boolean
    Public antal_serie_1x2_uradsinglar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uraddubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_1x2_uradlucka_dubbletter(250) As Boolean
    Public antal_serie_1x2_uraddubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradtripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_1x2_uradlucka_tripplar(250) As Boolean
    Public antal_serie_1x2_uradtripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradfyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_1x2_uradlucka_fyrlingar(250) As Boolean
    Public antal_serie_1x2_uradfyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradfemlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_1x2_uradlucka_femlingar(250) As Boolean
    Public antal_serie_1x2_uradfemlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradsexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_1x2_uradlucka_sexlingar(250) As Boolean
    Public antal_serie_1x2_uradsexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradsjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_uradlucka_sjulingar(250) As Boolean
    Public antal_serie_1x2_uradsjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradattlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_uradlucka_attlingar(250) As Boolean
    Public antal_serie_1x2_uradattlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradniolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_uradlucka_niolingar(250) As Boolean
    Public antal_serie_1x2_uradniolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradtiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_uradlucka_tiolingar(250) As Boolean
    Public antal_serie_1x2_uradtiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradelvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_uradlucka_elvingar(250) As Boolean
    Public antal_serie_1x2_uradelvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradtolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_uradlucka_tolvingar(250) As Boolean
    Public antal_serie_1x2_uradtolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_1x2_uradtrettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_1x2_uradlucka_trettlingar(250) As Boolean
    Public antal_serie_1x2_uradtrettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The four irad blocks, for ettor, kryss, tvaor and 1x2, each repeat the thirteen-step layout
    ''' with a lucka and a _typning flag per slot.
    ''' </summary>
    Public antal_serie_irad_ettor_singlar_utgangssystem(250, 14) As Boolean
    Public antal_serie_irad_ettor_lucka_singlar(250) As Boolean
    Public antal_serie_irad_ettor_singlar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_irad_ettor_lucka_dubbletter(250) As Boolean
    Public antal_serie_irad_ettor_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_irad_ettor_lucka_tripplar(250) As Boolean
    Public antal_serie_irad_ettor_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_irad_ettor_lucka_fyrlingar(250) As Boolean
    Public antal_serie_irad_ettor_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_irad_ettor_lucka_femlingar(250) As Boolean
    Public antal_serie_irad_ettor_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_irad_ettor_lucka_sexlingar(250) As Boolean
    Public antal_serie_irad_ettor_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_ettor_lucka_sjulingar(250) As Boolean
    Public antal_serie_irad_ettor_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_ettor_lucka_attlingar(250) As Boolean
    Public antal_serie_irad_ettor_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_ettor_lucka_niolingar(250) As Boolean
    Public antal_serie_irad_ettor_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_ettor_lucka_tiolingar(250) As Boolean
    Public antal_serie_irad_ettor_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_ettor_lucka_elvingar(250) As Boolean
    Public antal_serie_irad_ettor_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_ettor_lucka_tolvingar(250) As Boolean
    Public antal_serie_irad_ettor_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_ettor_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_ettor_lucka_trettlingar(250) As Boolean
    Public antal_serie_irad_ettor_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' This block has the same shapes as the irad ettor block above, stored under kryss names.
    ''' </summary>
    Public antal_serie_irad_kryss_singlar_utgangssystem(250, 14) As Boolean
    Public antal_serie_irad_kryss_lucka_singlar(250) As Boolean
    Public antal_serie_irad_kryss_singlar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_irad_kryss_lucka_dubbletter(250) As Boolean
    Public antal_serie_irad_kryss_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_irad_kryss_lucka_tripplar(250) As Boolean
    Public antal_serie_irad_kryss_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_irad_kryss_lucka_fyrlingar(250) As Boolean
    Public antal_serie_irad_kryss_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_irad_kryss_lucka_femlingar(250) As Boolean
    Public antal_serie_irad_kryss_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_irad_kryss_lucka_sexlingar(250) As Boolean
    Public antal_serie_irad_kryss_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_kryss_lucka_sjulingar(250) As Boolean
    Public antal_serie_irad_kryss_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_kryss_lucka_attlingar(250) As Boolean
    Public antal_serie_irad_kryss_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_kryss_lucka_niolingar(250) As Boolean
    Public antal_serie_irad_kryss_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_kryss_lucka_tiolingar(250) As Boolean
    Public antal_serie_irad_kryss_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_kryss_lucka_elvingar(250) As Boolean
    Public antal_serie_irad_kryss_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_kryss_lucka_tolvingar(250) As Boolean
    Public antal_serie_irad_kryss_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_kryss_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_kryss_lucka_trettlingar(250) As Boolean
    Public antal_serie_irad_kryss_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' This block has the same shapes again, under tvaor names.
    ''' </summary>
    Public antal_serie_irad_tvaor_singlar_utgangssystem(250, 14) As Boolean
    Public antal_serie_irad_tvaor_lucka_singlar(250) As Boolean
    Public antal_serie_irad_tvaor_singlar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_irad_tvaor_lucka_dubbletter(250) As Boolean
    Public antal_serie_irad_tvaor_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_irad_tvaor_lucka_tripplar(250) As Boolean
    Public antal_serie_irad_tvaor_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_irad_tvaor_lucka_fyrlingar(250) As Boolean
    Public antal_serie_irad_tvaor_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_irad_tvaor_lucka_femlingar(250) As Boolean
    Public antal_serie_irad_tvaor_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_irad_tvaor_lucka_sexlingar(250) As Boolean
    Public antal_serie_irad_tvaor_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_tvaor_lucka_sjulingar(250) As Boolean
    Public antal_serie_irad_tvaor_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_tvaor_lucka_attlingar(250) As Boolean
    Public antal_serie_irad_tvaor_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_tvaor_lucka_niolingar(250) As Boolean
    Public antal_serie_irad_tvaor_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_tvaor_lucka_tiolingar(250) As Boolean
    Public antal_serie_irad_tvaor_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_tvaor_lucka_elvingar(250) As Boolean
    Public antal_serie_irad_tvaor_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_tvaor_lucka_tolvingar(250) As Boolean
    Public antal_serie_irad_tvaor_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_tvaor_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_tvaor_lucka_trettlingar(250) As Boolean
    Public antal_serie_irad_tvaor_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The irad 1x2 block is the last of the four irad families. Its bounds match the plain and
    ''' urad 1x2 blocks.
    ''' </summary>
    Public antal_serie_irad_1x2_singlar_utgangssystem(250, 14) As Boolean
    Public antal_serie_irad_1x2_lucka_singlar(250) As Boolean
    Public antal_serie_irad_1x2_singlar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_serie_irad_1x2_lucka_dubbletter(250) As Boolean
    Public antal_serie_irad_1x2_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_serie_irad_1x2_lucka_tripplar(250) As Boolean
    Public antal_serie_irad_1x2_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_serie_irad_1x2_lucka_fyrlingar(250) As Boolean
    Public antal_serie_irad_1x2_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_irad_1x2_lucka_femlingar(250) As Boolean
    Public antal_serie_irad_1x2_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_serie_irad_1x2_lucka_sexlingar(250) As Boolean
    Public antal_serie_irad_1x2_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_1x2_lucka_sjulingar(250) As Boolean
    Public antal_serie_irad_1x2_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_1x2_lucka_attlingar(250) As Boolean
    Public antal_serie_irad_1x2_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_1x2_lucka_niolingar(250) As Boolean
    Public antal_serie_irad_1x2_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_1x2_lucka_tiolingar(250) As Boolean
    Public antal_serie_irad_1x2_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_1x2_lucka_elvingar(250) As Boolean
    Public antal_serie_irad_1x2_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_1x2_lucka_tolvingar(250) As Boolean
    Public antal_serie_irad_1x2_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_serie_irad_1x2_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_serie_irad_1x2_lucka_trettlingar(250) As Boolean
    Public antal_serie_irad_1x2_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The SDTF blocks repeat the urad and irad layouts under an SDTF prefix. This one mirrors the
    ''' urad 1x2 block array for array.
    ''' </summary>
    Public antal_SDTF_1x2_uradsinglar_utgangssystem(250, 14) As Boolean
    Public antal_SDTF_1x2_uradlucka_singlar(250) As Boolean
    Public antal_SDTF_1x2_uradsinglar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uraddubbletter_utgangssystem(250, 6) As Boolean
    Public antal_SDTF_1x2_uradlucka_dubbletter(250) As Boolean
    Public antal_SDTF_1x2_uraddubbletter_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradtripplar_utgangssystem(250, 4) As Boolean
    Public antal_SDTF_1x2_uradlucka_tripplar(250) As Boolean
    Public antal_SDTF_1x2_uradtripplar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradfyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_SDTF_1x2_uradlucka_fyrlingar(250) As Boolean
    Public antal_SDTF_1x2_uradfyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradfemlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_1x2_uradlucka_femlingar(250) As Boolean
    Public antal_SDTF_1x2_uradfemlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradsexlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_1x2_uradlucka_sexlingar(250) As Boolean
    Public antal_SDTF_1x2_uradsexlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradsjulingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_1x2_uradlucka_sjulingar(250) As Boolean
    Public antal_SDTF_1x2_uradsjulingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradattlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_1x2_uradlucka_attlingar(250) As Boolean
    Public antal_SDTF_1x2_uradattlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradniolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_1x2_uradlucka_niolingar(250) As Boolean
    Public antal_SDTF_1x2_uradniolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradtiolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_1x2_uradlucka_tiolingar(250) As Boolean
    Public antal_SDTF_1x2_uradtiolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradelvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_1x2_uradlucka_elvingar(250) As Boolean
    Public antal_SDTF_1x2_uradelvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradtolvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_1x2_uradlucka_tolvingar(250) As Boolean
    Public antal_SDTF_1x2_uradtolvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_1x2_uradtrettlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_1x2_uradlucka_trettlingar(250) As Boolean
    Public antal_SDTF_1x2_uradtrettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The SDTF irad blocks mirror the four irad blocks above with identical bounds, starting here
    ''' with ettor.
    ''' </summary>
    Public antal_SDTF_irad_ettor_singlar_utgangssystem(250, 14) As Boolean
    Public antal_SDTF_irad_ettor_lucka_singlar(250) As Boolean
    Public antal_SDTF_irad_ettor_singlar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_SDTF_irad_ettor_lucka_dubbletter(250) As Boolean
    Public antal_SDTF_irad_ettor_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_SDTF_irad_ettor_lucka_tripplar(250) As Boolean
    Public antal_SDTF_irad_ettor_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_SDTF_irad_ettor_lucka_fyrlingar(250) As Boolean
    Public antal_SDTF_irad_ettor_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_irad_ettor_lucka_femlingar(250) As Boolean
    Public antal_SDTF_irad_ettor_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_irad_ettor_lucka_sexlingar(250) As Boolean
    Public antal_SDTF_irad_ettor_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_ettor_lucka_sjulingar(250) As Boolean
    Public antal_SDTF_irad_ettor_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_ettor_lucka_attlingar(250) As Boolean
    Public antal_SDTF_irad_ettor_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_ettor_lucka_niolingar(250) As Boolean
    Public antal_SDTF_irad_ettor_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_ettor_lucka_tiolingar(250) As Boolean
    Public antal_SDTF_irad_ettor_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_ettor_lucka_elvingar(250) As Boolean
    Public antal_SDTF_irad_ettor_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_ettor_lucka_tolvingar(250) As Boolean
    Public antal_SDTF_irad_ettor_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_ettor_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_ettor_lucka_trettlingar(250) As Boolean
    Public antal_SDTF_irad_ettor_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' This is the SDTF irad block for kryss, with the same bounds.
    ''' </summary>
    Public antal_SDTF_irad_kryss_singlar_utgangssystem(250, 14) As Boolean
    Public antal_SDTF_irad_kryss_lucka_singlar(250) As Boolean
    Public antal_SDTF_irad_kryss_singlar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_SDTF_irad_kryss_lucka_dubbletter(250) As Boolean
    Public antal_SDTF_irad_kryss_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_SDTF_irad_kryss_lucka_tripplar(250) As Boolean
    Public antal_SDTF_irad_kryss_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_SDTF_irad_kryss_lucka_fyrlingar(250) As Boolean
    Public antal_SDTF_irad_kryss_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_irad_kryss_lucka_femlingar(250) As Boolean
    Public antal_SDTF_irad_kryss_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_irad_kryss_lucka_sexlingar(250) As Boolean
    Public antal_SDTF_irad_kryss_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_kryss_lucka_sjulingar(250) As Boolean
    Public antal_SDTF_irad_kryss_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_kryss_lucka_attlingar(250) As Boolean
    Public antal_SDTF_irad_kryss_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_kryss_lucka_niolingar(250) As Boolean
    Public antal_SDTF_irad_kryss_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_kryss_lucka_tiolingar(250) As Boolean
    Public antal_SDTF_irad_kryss_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_kryss_lucka_elvingar(250) As Boolean
    Public antal_SDTF_irad_kryss_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_kryss_lucka_tolvingar(250) As Boolean
    Public antal_SDTF_irad_kryss_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_kryss_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_kryss_lucka_trettlingar(250) As Boolean
    Public antal_SDTF_irad_kryss_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' This is the SDTF irad block for tvaor, with the same bounds.
    ''' </summary>
    Public antal_SDTF_irad_tvaor_singlar_utgangssystem(250, 14) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_singlar(250) As Boolean
    Public antal_SDTF_irad_tvaor_singlar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_dubbletter(250) As Boolean
    Public antal_SDTF_irad_tvaor_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_tripplar(250) As Boolean
    Public antal_SDTF_irad_tvaor_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_fyrlingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_femlingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_sexlingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_sjulingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_attlingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_niolingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_tiolingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_elvingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_tolvingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_tvaor_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_tvaor_lucka_trettlingar(250) As Boolean
    Public antal_SDTF_irad_tvaor_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' This is the SDTF irad block for 1x2, the last of the repeated thirteen-step families.
    ''' </summary>
    Public antal_SDTF_irad_1x2_singlar_utgangssystem(250, 14) As Boolean
    Public antal_SDTF_irad_1x2_lucka_singlar(250) As Boolean
    Public antal_SDTF_irad_1x2_singlar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_dubbletter_utgangssystem(250, 6) As Boolean
    Public antal_SDTF_irad_1x2_lucka_dubbletter(250) As Boolean
    Public antal_SDTF_irad_1x2_dubbletter_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_tripplar_utgangssystem(250, 4) As Boolean
    Public antal_SDTF_irad_1x2_lucka_tripplar(250) As Boolean
    Public antal_SDTF_irad_1x2_tripplar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_fyrlingar_utgangssystem(250, 3) As Boolean
    Public antal_SDTF_irad_1x2_lucka_fyrlingar(250) As Boolean
    Public antal_SDTF_irad_1x2_fyrlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_femlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_irad_1x2_lucka_femlingar(250) As Boolean
    Public antal_SDTF_irad_1x2_femlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_sexlingar_utgangssystem(250, 2) As Boolean
    Public antal_SDTF_irad_1x2_lucka_sexlingar(250) As Boolean
    Public antal_SDTF_irad_1x2_sexlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_sjulingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_1x2_lucka_sjulingar(250) As Boolean
    Public antal_SDTF_irad_1x2_sjulingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_attlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_1x2_lucka_attlingar(250) As Boolean
    Public antal_SDTF_irad_1x2_attlingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_niolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_1x2_lucka_niolingar(250) As Boolean
    Public antal_SDTF_irad_1x2_niolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_tiolingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_1x2_lucka_tiolingar(250) As Boolean
    Public antal_SDTF_irad_1x2_tiolingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_elvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_1x2_lucka_elvingar(250) As Boolean
    Public antal_SDTF_irad_1x2_elvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_tolvingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_1x2_lucka_tolvingar(250) As Boolean
    Public antal_SDTF_irad_1x2_tolvingar_utgangssystem_typning(250) As Boolean
    Public antal_SDTF_irad_1x2_trettlingar_utgangssystem(250, 1) As Boolean
    Public antal_SDTF_irad_1x2_lucka_trettlingar(250) As Boolean
    Public antal_SDTF_irad_1x2_trettlingar_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The dubbletter, tripplar and 2tkn/3tkn/4tkn families each keep a (250, 14) count row, a
    ''' (250, 3) _tecken row and a (250) _typning flag.
    ''' </summary>
    Public antaldubbletter_utgangssystem(250, 14) As Boolean
    Public antaldubbletter_utgangssystem_tecken(250, 3) As Boolean
    Public antaldubbletter_utgangssystem_typning(250) As Boolean
    Public antaltripplar_utgangssystem(250, 14) As Boolean
    Public antaltripplar_utgangssystem_tecken(250, 3) As Boolean
    Public antaltripplar_utgangssystem_typning(250) As Boolean
    Public antal2tkn_utgangssystem(250, 14) As Boolean
    Public antal2tkn_utgangssystem_tecken(250, 3) As Boolean
    Public antal2tkn_utgangssystem_typning(250) As Boolean
    Public antal3tkn_utgangssystem(250, 14) As Boolean
    Public antal3tkn_utgangssystem_tecken(250, 3) As Boolean
    Public antal3tkn_utgangssystem_typning(250) As Boolean
    Public antal4tkn_utgangssystem(250, 14) As Boolean
    Public antal4tkn_utgangssystem_tecken(250, 3) As Boolean
    Public antal4tkn_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' The uppkomster family follows the same three-array pattern. Its (250, 14) row allows counts
    ''' from 0 to 14.
    ''' </summary>
    Public antaluppkomster_utgangssystem(250, 14) As Boolean
    Public antaluppkomster_utgangssystem_tecken(250, 3) As Boolean
    Public antaluppkomster_utgangssystem_typning(250) As Boolean
    ''' <summary>
    ''' 251 × 121 × 4 Byte cells. Each row can therefore hold up to 121 entries of four Bytes, and a
    ''' per-row count in antal_kombinationer_utgangssystem above 120 would index past the row.
    ''' </summary>
    Public kombination_utgangssystem(250, 120, 3) As Byte
    Public antal_kombinationer_utgangssystem(250) As Byte
    Public sorterade_kombinationer_utgangssystem(250, 14, 14, 14) As Boolean
    Public sorterade_antal_kombinationer_utgangssystem(250) As Byte
    ''' <summary>
    ''' Each String table has a twin with an _II suffix of the same shape, (250, 50). The Byte count
    ''' arrays beside them allow 255 while a row holds only 51 entries.
    ''' </summary>
    Public filtertyp_utgangsram(250, 50) As String
    Public filtertyp_utgangsram_II(250, 50) As String
    Public antal_filtertyp_utgangsram(250) As Byte
    Public antal_filtertyper_utgangsram(250, 50) As Boolean
    Public antal_filtertyper_utgangsram_typning(250) As Boolean
    Public sekvenstyp_utgangsram(250, 50) As String
    Public sekvenstyp_utgangsram_II(250, 50) As String
    Public antal_sekvenstyp_utgangsram(250) As Byte
    Public antal_sekvenstyper_utgangsram(250, 50) As Boolean
    Public antal_sekvenstyper_utgangsram_typning(250) As Boolean
    ''' <summary>
    ''' These two Byte arrays hold one selector per output filter. They are the per-filter
    ''' counterparts of the base-frame fields sekvens_grundram_filtreringstyp and
    ''' invers_grundram_filtreringstyp.
    ''' </summary>
    Public sekvens_filtreringstyp_utgangsram(250) As Byte
    Public invers_filtreringstyp_utgangsram(250) As Byte
    Public inverstyper_utgangsram(250, 50) As String
    Public antal_inverstyp_utgangsram(250) As Byte
    Public antal_inverstyper_utgangsram(250, 50) As Boolean
    Public antal_inverstyper_utgangsram_typning(250) As Boolean
    Public inverser_utgangsram(250, 50) As String
    Public antal_inverser_utgangsram(250) As Byte
    Public antal_inversertyper_utgangsram(250, 50) As Boolean
    Public antal_inverser_utgangsram_typning(250) As Boolean
    ''' <summary>
    ''' diff_grundram_utgangsram is 251 × 15 × 4 Booleans. diff_diff gives each slot 30 flags
    ''' numbered 0 to 29, the widest count row in this block.
    ''' </summary>
    Public diff_grundram_utgangsram(250, 14, 3) As Boolean
    Public diff_diff(250, 29) As Boolean
    Public diff_utgangsram_typning(250) As Boolean
    Public diff_tecken(250, 3) As Boolean
    ''' <summary>
    ''' poangsumma_utgangsram puts the 0..3 index before the 0..14 index, while
    ''' poangtabell_poangsumma_utgangsram puts 0..14 before 0..4. min_poangsumma_utgangsram and
    ''' max_poangsumma_utgangsram hold Integer limits per slot.
    ''' </summary>
    Public poangsumma_utgangsram(250, 3, 14) As String
    Public min_poangsumma_utgangsram(250) As Integer
    Public max_poangsumma_utgangsram(250) As Integer
    Public poangtabell_poangsumma_utgangsram(250, 14, 4) As Single
    Public valdram_poangsumma(250) As String
    ''' <summary>
    ''' jamna_poang and ojamna_poang are separate Boolean flags per slot. Both can be True or both
    ''' False, since nothing here ties them together.
    ''' </summary>
    Public jamna_poang(250) As Boolean
    Public ojamna_poang(250) As Boolean
    ''' <summary>
    ''' The odds product tables mirror the plain product tables further down field for field. Their
    ''' min and max limits are Integer while produkt_min_odds and produkt_max_odds are Single.
    ''' </summary>
    Public produktsumma_utgangsram_odds(250, 3, 14) As String
    Public min_produktsumma_utgangsram_odds(250) As Integer
    Public max_produktsumma_utgangsram_odds(250) As Integer
    Public poangtabell_produktsumma_utgangsram_odds(250, 14, 4) As Single
    Public valdram_produktsumma_odds(250) As String
    ''' <summary>
    ''' 1,594,325 Longs, about 12.75 MB. The same size holds for sorterad_summa_produkt further
    ''' down.
    ''' </summary>
    Public sorterad_summa_produkt_odds(1594324) As Long
    Public produkt_min_odds(250) As Single
    Public produkt_max_odds(250) As Single
    ''' <summary>
    ''' egna_odds has upper bound 252, two past the 250 used by the neighbouring per-filter arrays.
    ''' </summary>
    Public egna_odds(252) As Boolean
    ''' <summary>
    ''' The plain product tables have the same shapes as the _odds set above, so one slot index
    ''' addresses matching entries in both.
    ''' </summary>
    Public produktsumma_utgangsram(250, 3, 14) As String
    Public min_produktsumma_utgangsram(250) As Integer
    Public max_produktsumma_utgangsram(250) As Integer
    Public poangtabell_produktsumma_utgangsram(250, 14, 4) As Single
    Public valdram_produktsumma(250) As String
    Public sorterad_summa_produkt(1594324) As Long
    Public produkt_min(250) As Single
    Public produkt_max(250) As Single
    ''' <summary>
    ''' diff_ram1_utgangsram and diff_ram2_utgangsram have a middle dimension from 0 to 4, one wider
    ''' than the 0..3 middle index of poangsumma_utgangsram.
    ''' </summary>
    Public diff_ram1_utgangsram(250, 4, 14) As String
    Public diff_ram2_utgangsram(250, 4, 14) As String
    Public min_diffsumma_utgangsram(250) As Integer
    Public max_diffsumma_utgangsram(250) As Integer
    Public difftabell_poangsumma_utgangsram(250, 14, 4) As Single
    Public difftabell2_poangsumma_utgangsram(250, 14, 4) As Single
    Public Valdram_diff1(250) As String
    Public Valdram_diff2(250) As String
    ''' <summary>
    ''' e_tecken_utgangsram puts its 0..3 index second. e_tecken_tabell_utgangsram gives each slot
    ''' 101 flags and e_tecken_ratt_utgangsram gives each slot 15.
    ''' </summary>
    Public e_tecken_utgangsram(250, 3, 14) As String
    Public e_tecken_tabell_utgangsram(250, 100) As Boolean
    Public e_tecken_ratt_utgangsram(250, 14) As Boolean
    Public Valdram_tecken(250) As String
    ''' <summary>
    ''' The serie result arrays here use the bounds 7, 4, 3, 2, 2, 2, 1 … 1, like the _FAT count
    ''' block. That does not match the 14, 6, 4, 3 … bounds of the antal_serie blocks.
    ''' </summary>
    Public e_serie_tabell_val(250, 100) As Boolean
    Public e_tecken_utgangsram_serie(250, 3, 14) As String
    Public e_tecken_ratt_utgangsram_serie_singlar(250, 7) As Boolean
    Public e_tecken_ratt_utgangsram_serie_dubbletter(250, 4) As Boolean
    Public e_tecken_ratt_utgangsram_serie_tripplar(250, 3) As Boolean
    Public e_tecken_ratt_utgangsram_serie_fyrlingar(250, 2) As Boolean
    Public e_tecken_ratt_utgangsram_serie_femlingar(250, 2) As Boolean
    Public e_tecken_ratt_utgangsram_serie_sexlingar(250, 2) As Boolean
    Public e_tecken_ratt_utgangsram_serie_sjulingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_attlingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_niolingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_tiolingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_elvingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_tolvingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_trettlingar(250, 1) As Boolean
    Public Valdram_tecken_serie(250) As String
    Public textbox_utgang_serie_tabell(250) As String
    ''' <summary>
    ''' talangen is 3 × 6 Singles. talangen_nr above is a separate Byte.
    ''' </summary>
    Public talangen(2, 5) As Single
    ''' <summary>
    ''' The _FAT result arrays use bounds 13, 6, 4, 3, 2, 2, 1 … 1. Those match the antal_serie
    ''' blocks except for the first array, which stops at 13 instead of 14.
    ''' </summary>
    Public e_serie_tabell_val_FAT(250, 100) As Boolean
    Public e_tecken_utgangsram_serie_FAT(250, 3, 14) As String
    Public e_tecken_ratt_utgangsram_serie_singlar_FAT(250, 13) As Boolean
    Public e_tecken_ratt_utgangsram_serie_dubbletter_FAT(250, 6) As Boolean
    Public e_tecken_ratt_utgangsram_serie_tripplar_FAT(250, 4) As Boolean
    Public e_tecken_ratt_utgangsram_serie_fyrlingar_FAT(250, 3) As Boolean
    Public e_tecken_ratt_utgangsram_serie_femlingar_FAT(250, 2) As Boolean
    Public e_tecken_ratt_utgangsram_serie_sexlingar_FAT(250, 2) As Boolean
    Public e_tecken_ratt_utgangsram_serie_sjulingar_FAT(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_attlingar_FAT(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_niolingar_FAT(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_tiolingar_FAT(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_elvingar_FAT(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_tolvingar_FAT(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_serie_trettlingar_FAT(250, 1) As Boolean
    Public Valdram_tecken_serie_FAT(250) As String
    Public textbox_utgang_serie_tabell_FAT(250) As String
    ''' <summary>
    ''' e_tecken_utgangsram_SDTF has a middle dimension from 0 to 4, wider than the 0..3 of the
    ''' other e_tecken tables. Its result arrays use the 7, 4, 3 … bounds.
    ''' </summary>
    Public e_SDTF_tabell_val(250, 100) As Boolean
    Public e_tecken_utgangsram_SDTF(250, 4, 14) As String
    Public e_tecken_ratt_utgangsram_SDTF_singlar(250, 7) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_dubbletter(250, 4) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_tripplar(250, 3) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_fyrlingar(250, 2) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_femlingar(250, 2) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_sexlingar(250, 2) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_sjulingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_attlingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_niolingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_tiolingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_elvingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_tolvingar(250, 1) As Boolean
    Public e_tecken_ratt_utgangsram_SDTF_trettlingar(250, 1) As Boolean
    Public Valdram_tecken_SDTF_(250) As String
    Public textbox_utgang_SDTF_tabell(250) As String
    ''' <summary>
    ''' The foljd and lucka tables share the same four-part shape: a (250, 3, 14) String table, a
    ''' (250, 100) flag table, a (250, 14) flag row and one _typning flag per slot.
    ''' </summary>
    Public e_tecken_foljd_utgangsram(250, 3, 14) As String
    Public e_tecken_foljd_tabell_utgangsram(250, 100) As Boolean
    Public e_tecken_foljd_ratt_utgangsram(250, 14) As Boolean
    Public antal_e_tecken_foljd_utgangsram_typning(250) As Boolean
    Public Valdram_teckenfoljd(250) As String
    Public e_tecken_lucka_utgangsram(250, 3, 14) As String
    Public e_tecken_lucka_tabell_utgangsram(250, 100) As Boolean
    Public e_tecken_lucka_ratt_utgangsram(250, 14) As Boolean
    Public antal_e_tecken_lucka_utgangsram_typning(250) As Boolean
    Public Valdram_teckenlucka(250) As String
    ''' <summary>
    ''' Each slot holds 51 entered values. antal_inmatade_sekvenstypoer is a Byte, so it can count
    ''' past 50, the last valid column.
    ''' </summary>
    Public e_tecken_sekvenstyp_vansterram(250, 3, 14) As String
    Public e_valda_sekvenstypsvarde_utgangsram(250, 50) As Boolean
    Public e_esekvensetyp_inmatade(250, 50) As String
    Public antal_inmatade_sekvenstypoer(250) As Byte
    Public antal_e_sekvenstyp_utgangsram_typning(250) As Boolean
    Public Valdram_sekvenstyp(250) As String
    ''' <summary>
    ''' This table has 256 columns, 0 to 255. Its Byte counter antal_inmatade_sekvenstypers can
    ''' reach 255 at most, which is exactly the last column index.
    ''' </summary>
    Public e_tecken_sekvenstyper_vansterram(250, 3, 14) As String
    Public e_valda_sekvenstypersvarde_utgangsram(250, 100) As Boolean
    Public e_esekvensetyper_inmatade(250, 255) As String
    Public antal_inmatade_sekvenstypers(250) As Byte
    Public antal_e_sekvenstyper_utgangsram_typning(250) As Boolean
    Public Valdram_sekvenstyper(250) As String
    Public e_tecken_uppkomstutgangsram(250, 3, 14) As String
    Public e_tecken_tabell_uppkomst__utgangsram(250, 100) As Boolean
    ''' <summary>
    ''' e_tecken_stigandeval is 251 × 15 × 15 Booleans. stigande has 14 flags per slot and
    ''' total_stigande has 15, so the two rows differ by one.
    ''' </summary>
    Public e_tecken_stigandeval(250, 14, 14) As Boolean
    Public stigande_utgangsram(250, 3, 14) As String
    Public stigande(250, 13) As Boolean
    Public total_stigande(250, 14) As Boolean
    Public Valdram_stigande(250) As String
    ''' <summary>
    ''' These base-frame flags have 15 slots, 0 to 14. There is no per-filter dimension, because the
    ''' base frame keeps a single set of settings.
    ''' </summary>
    Public antalettor_grundram(14) As Boolean
    Public antalkryss_grundram(14) As Boolean
    Public antaltvaor_grundram(14) As Boolean
    Public antal_ekt_grundram(14) As Boolean
    Public antalettor_ifoljd_grundram(14) As Boolean
    Public antalkryss_ifoljd_grundram(14) As Boolean
    Public antaltvaor_ifoljd_grundram(14) As Boolean
    Public antal_ekt_ifoljd_grundram(14) As Boolean
    Public antalettor_lucka_grundram(14) As Boolean
    Public antalkryss_lucka_grundram(14) As Boolean
    Public antaltvaor_lucka_grundram(14) As Boolean
    Public antal_ekt_lucka_grundram(14) As Boolean
    Public antalettor_singlar_grundram(14) As Boolean
    Public antalkryss_singlar_grundram(14) As Boolean
    Public antaltvaor_singlar_grundram(14) As Boolean
    Public antal_ekt_singlar_grundram(14) As Boolean
    Public antal_1x2_singlar_grundram(14) As Boolean
    Public antalettor_dubletter_grundram(14) As Boolean
    Public antalkryss_dubletter_grundram(14) As Boolean
    Public antaltvaor_dubletter_grundram(14) As Boolean
    Public antal_ekt_dubletter_grundram(14) As Boolean
    Public antal_1x2_dubletter_grundram(14) As Boolean
    Public antalettor_tripplar_grundram(14) As Boolean
    Public antalkryss_tripplar_grundram(14) As Boolean
    Public antaltvaor_tripplar_grundram(14) As Boolean
    Public antal_ekt_tripplar_grundram(14) As Boolean
    Public antal_1x2_tripplar_grundram(14) As Boolean
    ''' <summary>
    ''' The base-frame lists are String arrays of 51 or 101 entries. Each has a Boolean array of the
    ''' same bound that marks the selected entries.
    ''' </summary>
    Public filtertyp_grundram(50) As String
    Public antal_filtertyper_grundram(50) As Boolean
    Public sekvens_grundram(100) As String
    Public antal_sekvenser_grundram(100) As Boolean
    Public inverstyper_grundram(50) As String
    Public antal_inverstyper_grundram(50) As Boolean
    Public invers_sekvens_grundram(100) As String
    Public antal_inverssekvenser_grundram(100) As Boolean
    ''' <summary>
    ''' kombination_grundram is 121 × 4 Bytes. sorterade_kombinationer_grundram is 15 × 15 × 15 =
    ''' 3,375 Booleans.
    ''' </summary>
    Public kombination_grundram(120, 3) As Byte
    Public sorterade_kombinationer_grundram(14, 14, 14) As Boolean
    ''' <summary>
    ''' The five uppkomster flag arrays have 15 slots each and are parallel by index.
    ''' </summary>
    Public antalettor_uppkomster(14) As Boolean
    Public antalkryss_uppkomster(14) As Boolean
    Public antaltvaor_uppkomster(14) As Boolean
    Public antal1x2_uppkomster(14) As Boolean
    Public antalekt_uppkomster(14) As Boolean
    ''' <summary>
    ''' The tkn arrays have different bounds, 10, 12 and 11, so a loop for one cannot reuse
    ''' another's limit.
    ''' </summary>
    Public antal_tkn2_grundram(10) As Boolean
    Public antal_tkn3_grundram(12) As Boolean
    Public antal_tkn4_grundram(11) As Boolean
    ''' <summary>
    ''' Each E-table is indexed by a table number from 0 to 8 in its last position. A (14, 3, 8)
    ''' Byte array holds 15 × 4 × 9 = 540 cells, and the textbox_ arrays hold one string per table.
    ''' </summary>
    Public antal_Etecken_grundram(100, 8) As Boolean
    Public antal_Etcken_tabell_grundram(14, 3, 8) As Byte
    Public antal_Etecken_tal_grundram(14, 8) As Boolean
    Public textbox_antal_Etecken_grundram(8) As String
    Public antal_Etecken_ifoljd_grundram(100, 8) As Boolean
    Public antal_Etecken_ifoljd_tabell_grundram(14, 3, 8) As Byte
    Public antal_Etecken_ifoljd_tal_grundram(14, 8) As Boolean
    Public textbox_Etecken_ifoljd_grundram(8) As String
    Public antal_Etecken_avstand_grundram(100, 8) As Boolean
    Public antal_Etecken_avstand_tabell_grundram(14, 3, 8) As Byte
    Public antal_Etecken_avstand_tal_grundram(14, 8) As Boolean
    Public textbox_Etecken_avstand_grundram(8) As String
    ''' <summary>
    ''' antal_etabell_sekvenstyp_grundram has bound 250, while its sibling counters in this section
    ''' have bound 8.
    ''' </summary>
    Public esekvensetyp_etabell_grundram(50, 8) As String
    Public antal_etabell_sekvenstyp_grundram(250) As Byte
    Public antal_etabell_sekvenstyper_grundram(50, 8) As Boolean
    Public antal_Etecken_sekvenstyp_tabell_grundram(14, 3, 8) As Byte
    Public textbox_Etecken_sekvenstyp_grundram(8) As String
    Public esekvenser_etabell_grundram(100, 8) As String
    Public antal_etabell_sekvens_grundram(8) As Byte
    Public antal_etabell_sekvenser_grundram(100, 8) As Boolean
    Public antal_Etecken_sekvenser_tabell_grundram(14, 3, 8) As Byte
    Public textbox_Etecken_sekvenser_grundram(8) As String
    ''' <summary>
    ''' These are per-table Integer limits for the nine E-tables, under the names as spelled.
    ''' </summary>
    Public etabell_min_sft_poang_grundrgam(8) As Integer
    Public etabell_max_sft_poang_grundrgam(8) As Integer
    Public etabell_poang_aktivtabell(14, 3, 8) As Byte
    Public textbox_Etecken_poangsumma_grundram(8) As String
    ''' <summary>
    ''' The poangdiff limits are stored as strings while the produkt limits below are Single.
    ''' Comparisons need a conversion for the former.
    ''' </summary>
    Public etabell_min_sft_poangdiff_grundrgam(8) As String
    Public etabell_max_sft_poangdiff_grundrgam(8) As String
    ''' <summary>
    ''' 15 × 5 × 9 × 3 = 2,025 Singles. The last index runs from 0 to 2, matching the second index
    ''' of textbox_poangdiff_grundram.
    ''' </summary>
    Public etabell_poangdiff_aktivtabell(14, 4, 8, 2) As Single
    Public textbox_poangdiff_grundram(8, 2) As String
    Public etabell_min_sft_produkt_grundrgam(8) As Single
    Public etabell_max_sft_produkt_grundrgam(8) As Single
    Public etabell_produkt_aktivtabell(14, 4, 8, 2) As Single
    Public textbox_produkt_grundram(8, 2) As String
    ''' <summary>
    ''' The inverstyp, inverstypa and inverser sections repeat the sekvenstyp layout: a String list
    ''' per table, a Byte count per table, Boolean selections and a (14, 3, 8) Byte table.
    ''' </summary>
    Public einversetyp_etabell_grundram(50, 8) As String
    Public antal_etabell_inverstyp_grundram(8) As Byte
    Public antal_etabell_inverstyper_grundram(50, 8) As Boolean
    Public antal_Etecken_inverstyp_tabell_grundram(14, 3, 8) As Byte
    Public textbox_inverstyp(8) As String
    Public einversetypa_etabell_grundram(50, 8) As String
    Public antal_etabell_inverstypa_grundram(8) As Byte
    Public antal_etabell_inverstypera_grundram(50, 8) As Boolean
    Public antal_Etecken_inverstypa_tabell_grundram(14, 3, 8) As Byte
    Public textbox_inverser(8) As String
    Public einverser_etabell_grundram(100, 8) As String
    Public antal_etabell_invers_grundram(8) As Byte
    Public antal_etabell_inverser_grundram(100, 8) As Boolean
    Public antal_Etecken_inverser_tabell_grundram(14, 3, 8) As Byte
    ''' <summary>
    ''' The uppkomst section adds total_antal_uppkomster_grundram with 15 flags and a (14, 8)
    ''' variant with one column per table.
    ''' </summary>
    Public antal_Etecken_uppkomst_grundram(100, 8) As Boolean
    Public antal_Etecken_uppkomst_tabell_grundram(14, 3, 8) As Byte
    Public antal_Etecken_uppkomst_tal_grundram(14, 8) As Boolean
    Public textbox_Etecken_uppkomst_grundram(8) As String
    Public total_antal_uppkomster_grundram(14) As Boolean
    Public total_antal_uppkomster_total_grundram(14, 8) As Boolean
    Public antal_Etecken_total_uppkomst_tal_grundram(14) As Boolean
    ''' <summary>
    ''' The min and max limits are stored as strings per slot. e_odds_antal_foddutgangsram shares
    ''' the (250, 3, 14) shape with e_odds_antal_utgangsram, which holds Singles.
    ''' </summary>
    Public e_min_odds_antal(250) As String
    Public e_max_odds_antal(250) As String
    Public e_odds_antal_foddutgangsram(250, 3, 14) As String
    Public e_odds_antal_ratt_utgangsram(250, 14) As Boolean
    Public valdramoddsantal(250) As String
    ''' <summary>
    ''' Hittat_antal_gruppfilter holds an Integer count for each of 251 slots. The two (250, 250)
    ''' tables beside it give each slot 251 entries, so a count above 250 used as an index overruns
    ''' the row.
    ''' </summary>
    Public Hittat_antal_gruppfilter(250) As Integer
    Public Hittat_gruppfilter_utgangsrad(250, 250) As Integer
    Public Hittat_gruppfilter_filtertyp(250, 250) As Integer
    ''' <summary>
    ''' sanna_grupp, grupp_min, grupp_max and antal_grupp are parallel Integer arrays of 251 slots,
    ''' and one index pairs each group's values.
    ''' </summary>
    Public sanna_grupp(250) As Integer
    Public grupp_min(250) As Integer
    Public grupp_max(250) As Integer
    ''' <summary>
    ''' The floating-group arrays all have bound 4, so indexes 0 to 4 address the same group across
    ''' the five of them.
    ''' </summary>
    Public grupp_flytande_summa(4) As Boolean
    Public antal_grupp(250) As Integer
    Public aktivt_gruppfilter(250, 250) As Integer
    Public grupper_flytande(4) As Integer
    Public grupper_flytande_min(4) As Integer
    Public grupper_flytande_max(4) As Integer
    Public flytande_grupper_summa_aktiv(4) As Byte

    ''' <summary>
    ''' The getter returns the stored cell and the setter stores it without checks, so Nothing is
    ''' accepted. A cell stored here stays referenced for the life of the process until Nothing is
    ''' assigned.
    ''' </summary>
    Public Property HeaderCell As DataGridViewRowHeaderCell
        Get
            Return _HeaderCell
        End Get
        Set(value As DataGridViewRowHeaderCell)
            _HeaderCell = value
        End Set
    End Property
End Module
