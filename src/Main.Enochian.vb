Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs on every change of SelectedIndex, including one made from code, and rewrites both
    ''' text boxes each time.
    ''' </summary>
    Private Sub EnochianKey_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EnochianKey.SelectedIndexChanged
        ' Adding 1 makes the case numbers match list positions counted from 1. With no selection,
        ' SelectedIndex is -1, which becomes 0 and falls to Case Else.
        Dim select_index As Integer = EnochianKey.SelectedIndex + 1
        ' Read only inside Case Else, where it picks the inner case; the numbered outer cases and
        ' Case 49 leave it at its default of 0.
        Dim location As Integer
        ' Both start empty, so an index with no inner case still builds the shared text, with
        ' nothing in the gap where the word belongs.
        Dim match As String = ""
        ' Carries the phonetic word into EnochianPhonetic as match carries the script word into
        ' EnochianText; every inner case sets both, so the two gaps are filled from the same
        ' entry.
        Dim pronunciation As String = ""

        ' Cases 1 to 18 each set both boxes to a complete fixed text. The script line and the
        ' phonetic line must be edited together, or one entry will show the script of one text
        ' beside the spelling of another.
        Select Case select_index
            ' Case 1 serves SelectedIndex 0, and each case number up to 18 serves the index one
            ' below it. Only SelectedIndex is read, never the item's own text, so reordering the
            ' list items changes which text each item shows.
            Case 1
                ' Assigning Text replaces the box's whole contents. Every branch of the outer
                ' Select assigns both boxes, so nothing from the previously selected entry is left
                ' behind.
                EnochianText.Text = "OL SONF VORSG, GOHO IAD BALT, LANSH CALZ VONPHO:SOBRA Z-OL ROR I TA NAZPAD GRAA TA MALPRG DS HOL-Q QAA NOTHOA ZIMZ OD COMMAH TA NOBH ZIEN: SOBA THIL GNONP PRGE ALDI OD VRBS OBOLEH GRSAM CASARM OHORELA CABA PIR OD ZONRENSG CAB ERM IADNAH PILAH FARZM ZURZA ADNA DS GONO IADPIL DS HOM OD TOH SOBA IPAM LU IPAMIS DS LOHOLO VEP ZOMD POAMAL OD BOGPA AAI TA PIAP PIAMO-I OD VAOAN ZACARE C-A OD ZAMRAM ODO CICLE QAA ZORGE, LAP ZIRDO NOCO MAD HOATH IAIDA."
                ' The phonetic line differs from the script line in spelling, letter case and
                ' punctuation, so neither is built from the other; each is stored in full as its
                ' own literal.
                EnochianPhonetic.Text = "Ol sonuf vaoresaji, gohu IAD Balata, elanusaha caelazod: sobrazod-ol Roray i ta nazodapesad, Giraa ta maelpereji, das hoel-qo qaa notahoa zodimezod, od comemahe ta nobeloha zodien; soba tahil ginonupe pereje aladi, das vaurebes obolehe giresam. Causarem ohorela caba Pire: das zodonurenusagi cab: erem Iadanahe. Pilahe farezodem zodenurezoda adana gono Iadapiel das home-tohe: soba ipame lu ipamis: das sobolo vepe zodomeda poamal, od bogira aai ta piape Piamoel od Vaoan! Zodacare, eca, od zodameranu! odo cicale Qaa; zodoreje, lape zodiredo Noco Mada, Hoathahe I A I D A!"
            ' Each numbered case stands alone. If one were removed, its index would reach Case
            ' Else with a location below 1; Case 2, for example, would give 1 minus 17, which is
            ' -16. That matches nothing, so the shared text would appear with an empty gap.
            Case 2
                ' Script words are stored exactly as written, capitals and inner hyphens included,
                ' as in V-PA-AH; nothing here trims, folds case or splits the text before it
                ' reaches the box.
                EnochianText.Text = "ADGT V-PA-AH ZONGOM FA-A-IP SALD VI-I-V L SOBAM I-AL-PRG I-ZA-ZAZ PI-ADPH CAS-ARMA ABRAMG TA TALHO PARACLEDA Q-TA LORS-L-Q TURBS OOGE BALTCH GIUI CHIS LUSD ORRI OD MI-CALP CHIS BIA OZONGON LAP NOAN TROF CORS TAGE O-Q MANIN IA-I-DON TORZU GOHEL ZACAR CA C-NO-QOD, ZAMRAN MICALZO OD OZAZM VRELP LAP ZIR IOIAD."
                EnochianPhonetic.Text = "Adagita vau-pa-ahe zodonugonu fa-a-ipe salada! Vi-i-vau el! Sobame ial-pereji i-zoda-zodazod pi-adapehe casarema aberameji ta ta-labo paracaleda qo-ta lores-el-qo turebesa ooge balatohe! Giui cahisa lusada oreri od micalapape cahisa bia ozodonugonu! lape noanu tarofe coresa tage o-quo maninu IA-I-DON. Torezodu! gohe-el, zodacare eca ca-no-quoda! zodameranu micalazodo od ozodazodame vaurelar; lape zodir IOIAD!"
            Case 3
                EnochianText.Text = "MICMA GOHO PIAD ZIR COM-SELH A ZIEN BIAB OS LON-DOH NORZ CHIS OTHIL GIGIPAH VND-L CHIS TA-PU-IM Q MOS-PLEH TELOCH QUI-I-N TOLTORG CHIS I CHIS GE M OZIEN DST BRGDA OD TORZUL I LI F OL BALZARG, OD AALA THILN OS NE TA AB DLUGA VOMSARG LONSA CAP-MI-ALI VORS CLA HOMIL COCASB FAFEN IZIZOP OD MI I NOAG DE GNETAAB VAUN NA-NA-E-EL PANPIR MALPIRGI CAOSG PILD NOAN VNALAH BALT OD VOOAN DO O-I-AP MAD GOHOLOR GOHUS AMIRAN MICMA IEHUSOZ CA-CA-COM OD DO-O-A-IN NOAR MI-CA-OLZ A-AI-OM CASARMG GOHIA ZACAR VNIGLAG OD IM-UA-MAR PUGO PLAPLI ANANAEL Q A AN."
                EnochianPhonetic.Text = "Micama! goho Pe-IAD! zodir com-selahe azodien biabe os-lon-dohe. Norezoda cahisa otahila Gigipahe; vaunudel-cahisa ta-pu-ime qo-mos-pelehe telocahe; qui-i-inu toltoregi cahisa i cahisaji em ozodien; dasata beregida od toreodul! Ili e-Ol balazodareji, od aala tahilanu-os netaabe: daluga vaomesareji elonusa cape-mi-ali vaoresa CALA homila; cocasabe fafenu izodizodope, od miinoagi de ginetaabe: vaunu na-na-e-el: panupire malapireji caosaji. Pilada noanu vaunalahe balata od-vaoan. Do-o-i-ape mada: goholore, gohus, amiranu! Micama! Yehusozod ca-ca-com, od do-o-a-inu noari micaolazoda a-ai-om. Casarameji gohia: Zodacare! Vaunigilaji! od im-ua-mar pugo pelapeli Ananael Qo-a-an."
            Case 4
                EnochianText.Text = "OTHIL LASDI BABGE OD DORPHA GOHOL G CHIS GE AUAUAGO CORMP PD DSONF VI V-DI-V CASARMI OALI MAP M SOBAM AG CORMPO C-RP-L CASARMG CRO OD ZI CHIS OD VGEG DST CA PI MALI CHIS CA PI MA ON IONSHIN CHIS TA LO CLA TORGU NOR QUASAHI OD F CAOSAGA BAGLE ZI RE NAI AD DSI OD APILA DO O A IP Q-A-AL ZACAR OD ZAMRAN OBELISONG REST-EL AAF NOR-MO-LAP."
                EnochianPhonetic.Text = "Otahil elasadi babaje, od dorepaha gohol: gi-cahisaje auauago coremepe peda, dasonuf vi-vau-di-vau? Casaremi oeli MEAPEME sobame agi coremepo carep-el: casaremeji caro-o-dazodi cahisa od vaugeji; dasata ca-pi-mali cahisa ca-pi-ma-on: od elonusahinu cahisa ta el-o CALAA. Torezodu nor-quasahi od fe-caosaga: Bagile zodir e-na-IAD: das iod apila! Do-o-a-ipe quo-A-AL, zodacare! Zodameranu obelisonugi resat-el aaf nor-mo-lapi!"
            Case 5
                EnochianText.Text = "SA PAH ZIMII DU-I-V OD NOAS TA-QU-A-NIS ADROCH DORPHAL CA OSG OD FAONTS PERIPSOL TABLIOR CASARM AMIPZI NA ZARTH AF OD DLUGAR ZIZOP Z-LIDA CAOSAGI TOL TORG OD Z-CHIS E SI ASCH L TA VI U OD IAOD THILD DS PERAL HUBAR PE O AL SOBA CORMFA CHIS TA LA VIS OD Q-CO-CASB CA NILS OD DARBS Q A AS FETH-AR-ZI OD BLIORA IA-IAL ED NAS CICLES BAGLE GE IAD I L."
                EnochianPhonetic.Text = "Sapahe zodimii du-i-be, od noasa ta qu-a-nis, adarocahe dorepehal caosagi od faonutas peripeso ta-be-liore. Casareme A-me-ipezodi na-zodaretahe AFA; od dalugare zodizodope zodelida caosaji tol-toregi; od zod-cahisa esiasacahe El ta-vi-vau; od iao-d tahilada das hubare PE-O-AL; soba coremefa cahisa ta Ela Vaulasa od Quo-Co-Casabe. Eca niisa od darebesa quo-a-asa: fetahe-ar-ezodi od beliora: ia-ial eda-nasa cicalesa; bagile Ge-iad I-el!"
            Case 6
                EnochianText.Text = "GAH S DI U CHIS EM MICALZO PIL ZIN SOBAM EL HARG MIR BABALON OD OBLOC SAMVELG DLUGAR MALPRG ARCAOSGI OD ACAM CANAL SO BOL ZAR F-BLIARD CAOSGI OD CHIS A NE TAB OD MIAM TA VI V OD D DARSAR SOL PETH BI EN B RI TA OD ZACAM G MI CALZO SOB HA HATH TRIAN LU IA HE ODECRIN MAD Q A A ON."
                EnochianPhonetic.Text = "Gahe sa-div cahisa EM, micalazoda Pil-zodinu, sobam El haraji mir babalonu od obeloce samevelaji, dalagare malapereji ar-caosaji od ACAME canale, sobola zodare fabeliareda caosaji od cahisa aneta-na miame ta Viv od Da. Daresare Sol-petahe-bienu Be-ri-ta od zodacame ji-micalazodo: sob-ha-atahe tarianu luia-he od ecarinu MADA Qu-a-a-on!"
            Case 7
                EnochianText.Text = "R A AS ISALMAN PARA DI ZOD OE CRI NI AAO IAL PURGAH QUI IN ENAY BUTMON OD IN OAS NI PARA DIAL CASARMG VGEAR CHIRLAN OD ZONAC LU CIF TIAN CORS TO VAUL ZIRN TOL HA MI SOBA LONDOH OD MIAM CHIS TAD O DES VMADEA OD PIBLIAR OTHIL RIT OD MIAM C NO QUOL RIT ZACAR, ZAMRAN OECRIMI Q A DAH OD O MI CA OLZ AAIOM BAGLE PAP NOR ID LUGAM LONSHI OD VMPLIF VGEGI BIGLIAD."
                ' This phonetic text contains dash characters outside ASCII, so the source file
                ' has to stay in an encoding that preserves them, or the box will show different
                ' characters.
                EnochianPhonetic.Text = "Ra-asa isalamanu para-di-zoda oe-cari-mi aao iala-piregahe Qui-inu. Enai butamonu od inoasa NI pa-ra-diala. Casaremeji ujeare cahirelanu, od zodonace lucifatianu, caresa ta vavale-zodirenu tol-hami. Soba lonudohe od nuame cahisa ta Da o Desa vo-ma-dea od pi-beliare itahila rita od miame ca-ni-quola rita! Zodacare! Zodameranu! Iecarimi Quo-a-dahe od I-mica-ol-zododa aaiome. Bajireje papenore idalugama elonusahi–od umapelifa vau-ge-ji Bijil–IAD!"
            Case 8
                EnochianText.Text = "BAZMELO I TA PI RIPSON OLN NA ZA VABH OX CASARMG VRAN CHIS VGEG DSA BRAMIG BAL TO HA GOHO I AD SOLAMIAN TRIAN TA LOL CIS A BA I UO NIN OD A ZI AGI ER RIOR IR GIL CHIS DA DS PA A OX BUFD CAOSGO DS CHIS ODI PURAN TELOAH CACRG ISALMAN LONCHO OD VOUINA CARBAF NIISO BAGLE AUAUAGA GOHON NIISO BAGLE MOMAO SIAION OD MABZA IAD O I AS MO MAR POILP NIIS ZAMRAN CI A O FI CAOSGO OD BLIORS OD CORSI TA A BRA MIG."
                EnochianPhonetic.Text = "Bazodemelo i ta pi-ripesonu olanu Na-zodavabebe OX. Casaremeji varanu cahisa vaugeji asa berameji balatoha: goho IAD. Soba miame tarianu ta Iolacis Abaivoninu od azodiajiere riore. Irejila cahisa da das pa-aox busada Caosago, das cahisa od ipuranu telocahe cacureji oisalamahe lonucaho od Vovina carebafe? NIISO! bagile avavago hohon. NIISO! bagile momao siaionu, od mabezoda IAD oi asa-momare poilape. NIIASA! Zodameranu ciaosi caosago od belioresa od coresi ta a beramiji."
            Case 9
                EnochianText.Text = "MICA OLI BRANSG PRGEL NAPTA IALPOR DS BRIN EFAFAFE P VONPHO O L A NI OD OBZA SOBCA V PA AH CHIS TATAN OD TRA NAN BALYE A LAR LUSDA SO BOLN OD CHIS HOL Q C NO QUO DI CIAL V NAL ALDON MOM CAOSGO TA LAS OLLOR GNAY LIMLAL AMMA CHIIS SOBCA MADRID Z CHIS OOANOAN CHIIS AUINY DRIL PI CAOSGIN OD OD BUTMONI PARM ZUM VI C NILA DAZIZ E THAMZ A-CHILDAO OD MIRC OZOL CHIS PI DI A I COLLAL VL CI NIN A SOBAM V CIM BAGLE IAB BALTOH CHIRLAN PAR NIISO OD IP OFAFAFE BAGLE ACOSASB ICORSCA UNIG BLIOR."
                EnochianPhonetic.Text = "Micaoli beranusaji perejala napeta ialapore, das barinu efafaje PE vaunupeho olani od obezoda, soba-ca upaahe cahisa tatanu od tarananu balie, alare busada so-bolunu od cahisa hoel-qo ca-no-quodi CIAL. Vaunesa aladonu mom caosago ta iasa olalore ginai limelala. Amema cahisa sobra madarida zod cahisa! Ooa moanu cahisa avini darilapi caosajinu: od butamoni pareme zodumebi canilu. Dazodisa etahamezoda cahisa dao, od mireka ozodola cahisa pidiai Colalala. Ul ci ninu a sabame ucime. Bajile? IAD BALATOHE cahirelanu pare! NIISO! od upe ofafafe; bajile a-cocasahe icoresaka a uniji beliore."
            Case 10
                EnochianText.Text = "CORAXO CHIS CORMP OD BLANS LIUCAL AZIAZOR PAEB SOBA LILONON CHIS VIRQ OP EOPHAN OD SALBROX CYNIXIR FABOAN U NAL CHIS COUST DS SAOX CO CASG OL OANIO YOR EORS VOHIM GIZYAX OD MATH COCASG PLO SI MOLUI DS PA GE IP LARAG OM DROLN MATORB COCASB EMNA L PATRALX YOLCI MATH NOMIG MOMONS OLORA GNAY ANGELARD OHIO OHIO OHIO OHIO OHIO OHIO NOIB OHIO CAOSGON BAGLE MADRID I ZIROP CHISO DRILPA NIISO CRIP IP NIDALI."
                EnochianPhonetic.Text = "Coraxo cahisa coremepe, od belanusa Lucala azodia-zodore paebe Soba iisononu cahisa uirequo OPE copehanu od racalire maasi bajile caosagi; das yalaponu dosiji od basajime; od ox ex dazodisa siatarisa od salaberoxa cynuxire faboanu. Vaunala cahisa conusata das DAOX cocasa ol Oanio yore vohima ol jizodyzoda od eoresa cocasaji pelosi molui das pajeipe, laraji same darolanu matorebe cocasaji emena. El pataralaxa yolaci matabe nomiji mononusa olora jinayo anujelareda. Ohyo! ohyo! ohyo! ohyo! ohyo! ohyo! noibe Ohyo! caosagonu! Bajile madarida i zodirope cahiso darisapa! NIISO! caripe ipe nidali!"
            Case 11
                ' The closing words from ODO CICLE QAA to IAIDA also end the script texts of cases
                ' 1 and 12 to 18, and the matching phonetic lines end alike. Each copy is typed
                ' into its own literal with slightly different commas, so a change to them has to
                ' be made in every case separately, unlike the shared text in Case Else.
                EnochianText.Text = "OX I AY AL HOLDO OD ZIROM O CORAXO DS ZDDAR RA ASY OD VAB ZIR COMLIAX OD BA HAL NIISO SALMAN TELOCH CASAR MAN HOLQ OD TI TA Z-CHIS SOBA CORMF I GA NIISA BAGLE ABRAMG NONCP ZACARE CA OD ZAMRAN ODO CICLE QAA ZORGE LAP ZIRDO NOCO MAD HOATH IAIDA."
                EnochianPhonetic.Text = "Oxiayala holado, od zodirome O coraxo das zodiladare raasyo. Od vabezodire cameliaxa od bahala: NIISO! salamanu telocahe! Casaremanu hoel-qo, od ti ta zod cahisa soba coremefa i ga. NIISA! bagile aberameji nonucape. Zodacare eca od Zodameranu! odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A!"
            Case 12
                EnochianText.Text = "NONCI DSONF BABAGE OD CHIS OB HUBAIO TIBIBP ALLAR ATRAAH OD EF DRIX FAFEN MIAN AR E NAY OVOF SOBA DO O A IN AAI I VONPH ZACAR GOHUS OD ZAMRAM ODO CICLE QAA ZORGE, LAP ZIRDO NOCO MAD HOATH IAIDA."
                EnochianPhonetic.Text = "Nonuci dasonuf Babaje od cahisa OB hubaio tibibipe: alalare ataraahe od ef! Darix fafenu MIANU ar Enayo ovof! Soba dooainu aai i VONUPEHE. Zodacare, gohusa, od Zodameranu. Odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A!"
            Case 13
                EnochianText.Text = "NAPEAI BABGEN DS BRIN VX OOAONA LRING VONPH DOALIM EOLIS OLLOG ORSBA DS CHIS AFFA MICMA ISRO MAD OD LONSHITOX DS IVMD AAI GROSB ZACAR OD ZAMRAN, ODO CICLE QAA, ZORGE, LAP ZIRDO NOCO MAD HOATH IAIDA."
                EnochianPhonetic.Text = "Napeai Babajehe das berinu VAX ooaona larinuji vonupehe doalime: conisa olalogi oresaha das cahisa afefa. Micama isaro Mada od Lonu-sahi-toxa, das ivaumeda aai Jirosabe. Zodacare od Zodameranu. Odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
            Case 14
                EnochianText.Text = "NOROMI BAGIE PASBS OIAD DS TRINT MIRC OL THIL DODS TOLHAM CAOSGO HO MIN DS BRIN OROCH QUAR MICMA BIAL OIAD A IS RO TOX DSI VM AAI BALTIM ZACAR OD ZAMRAN ODO CICLE QAA, ZORGE, LAP ZIRDO NOCO MAD, HOATH IAIDA."
                ' The apostrophe after Bial is a typographic quotation mark, not the ASCII one, so
                ' this literal, like the dash in Case 7, depends on the file encoding surviving
                ' edits.
                EnochianPhonetic.Text = "Noroni bajihie pasahasa Oiada! das tarinuta mireca OL tahila dodasa tolahame caosago Homida: das berinu orocahe QUARE: Micama! Bial’ Oiad; aisaro toxa das ivame aai Balatima. Zodacare od Zodameranu! Odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
            Case 15
                EnochianText.Text = "ILS TABAAN LI AL PRT CASARMAN VPAHI CHIS DARG DSO ADO CAOSGI ORSCOR DS OMAX NONASCI BAEOUIB OD EMETGIS IAIADIX ZACAR OD ZAMRAN, ODO CICLE QAA, ZORGE, LAP ZIRDO NOCO MAD, HOATH IAIDA."
                EnochianPhonetic.Text = "Hasa! tabaanu li-El pereta, casaremanu upaahi cahisa DAREJI; das oado caosaji oresacore: das omaxa monasaci Baeouibe od emetajisa Iaiadix. Zodacare od Zodameranu! Odo cicale Qaa. Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
            Case 16
                EnochianText.Text = "ILS VIUIALPRT SALMAN BLAT DS ACRO ODZI BUSD OD BLIORAX BALIT DSIN-SI CAOSG LUSDAN EMOD DSOM OD TLI-OB DRILPA GEH ULS MAD ZILODARP ZACAR OD ZAMRAN ODO CICLE QAA, ZORGE, LAP ZIRDO NOCO MAD, HOATH IAIDA."
                EnochianPhonetic.Text = "Ilasa viviala pereta! Salamanu balata, das acaro odazodi busada, od belioraxa balita: das inusi caosaji lusadanu EMODA: das ome od taliobe: darilapa iehe ilasa Mada Zodilodarepe. Zodacare od Zodameranu. Odo cicale Qaa: zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
            Case 17
                EnochianText.Text = "ILS DO ALPRT SOBA VPA AH CHIS MANBA ZIXLAY DODSHI OD BRINT TAXS HUBARO TAS TAX YLSI, SO BAI AD I VON PO VNPH ALDON DAX IL OD TOATAR ZACAR OD ZAMRAN ODO CICLE QAA ZORGE LAP ZIRDO NOCO MAD HOATH IAIDA."
                EnochianPhonetic.Text = "Ilasa dial pereta! soba vaupaahe cahisa nanuba zodixalayo dodasihe od berinuta FAXISA hubaro tasataxa yolasa: soba Iad I Vonupehe o Uonupehe: aladonu dax ila od toatare! Zodacare od Zodameranu! Odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
            ' Case 18 is the last fixed text and serves SelectedIndex 17; index 18 is the first to
            ' fall through to Case Else.
            Case 18
                EnochianText.Text = "ILS MICAIL-Z OLPRIT IAL PRG BLIORS DS ODO CUSDIR OIAD O UO ARS CAOSGO CA SAR MG LA IAD ERAN BRINTS CAFAFAM DS IUMD A Q LO A DO HI MOZ OD MA OF FAS BOLP COMOBLIORT PAMBT ZACAR OD ZAMRAN ODO CICLE QAA ZORGE LAP ZIRDO NOCO MAD, HOATH IAIDA."
                EnochianPhonetic.Text = "Ilasa micalazoda olapireta ialpereji beliore: das odo Busadire Oiad ouoaresa caosago: casaremeji Laiada ERANU berinutasa cafafame das ivemeda aqoso adoho Moz, od maoffasa. Bolape como belioreta pamebeta. Zodacare od Zodameranu! Odo cicale Qaa. Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
            ' Entry 49 (index 48) is caught here before Case Else, where it would give location 31
            ' and match nothing. Both boxes are emptied instead of showing the shared text.
            Case 49
                EnochianText.Text = ""
                EnochianPhonetic.Text = ""
            ' Reached for select_index 0, for 19 to 48, and for 50 upward. SelectedIndex 49 gives
            ' location 32 and -1 gives -18, and neither has an inner case.
            Case Else

                ' The list counts from 0 and the outer Select counts from 1, so location equals
                ' select_index minus 18. For example, index 18 (entry 19) gives location 1, "LIL",
                ' and index 47 (entry 48) gives location 30, "TEX". Any other index that reaches
                ' this point matches no inner case, and that includes -1 when the selection is
                ' cleared.
                location = EnochianKey.SelectedIndex - 17

                ' The cases run from 30 down to 1. Their values are distinct, so the order in
                ' which they are listed does not change which one matches.
                Select Case location
                    ' Case 30 serves SelectedIndex 47, the 48th entry; each inner case number is
                    ' its entry number minus 18.
                    Case 30
                        match = "TEX"
                        ' Each match has three letters and each pronunciation three
                        ' hyphen-separated parts, one per letter in order, and a letter keeps the
                        ' same part across cases: T is "tah" in TEX, TOR, TAN and LIT.
                        pronunciation = "tah-eh-atz"
                    ' Location 29 comes from SelectedIndex 46, the 47th entry, since 46 minus 17
                    ' is 29.
                    Case 29
                        match = "RII"
                        ' A repeated letter repeats its part, so both I's of RII become "ee", just
                        ' as both A's of ZAA in Case 27 become "ah".
                        pronunciation = "rah-ee-ee"
                    Case 28
                        match = "BAG"
                        pronunciation = "beh-ah-geh"
                    Case 27
                        match = "ZAA"
                        pronunciation = "zod-ah-ah"
                    Case 26
                        match = "DES"
                        pronunciation = "deh-eh-ess"
                    Case 25
                        match = "VTI"
                        ' V is written "voh" here and in VTA at Case 14, the only two words that
                        ' contain it.
                        pronunciation = "voh-tah-ee"
                    Case 24
                        ' N is "en", with the vowel before the letter, as are L as "el" and M as
                        ' "em"; B, D, G and P put the vowel after, as "beh", "deh", "geh" and
                        ' "peh".
                        match = "NIA"
                        pronunciation = "en-ee-ah"
                    Case 23
                        match = "TOR"
                        pronunciation = "tah-oh-rah"
                    ' L is "el" in every word that has it: LIN, LEA, LOE, LIT and both ends of
                    ' LIL.
                    Case 22
                        match = "LIN"
                        pronunciation = "el-ee-en"
                    Case 21
                        match = "ASP"
                        pronunciation = "ah-ess-peh"
                    Case 20
                        ' C and H stay separate parts, "kah" and "hoh", and ICH in Case 11 uses
                        ' the same two parts in the same order.
                        match = "CHR"
                        pronunciation = "kah-hoh-rah"
                    Case 19
                        match = "POP"
                        ' POP reads the same both ways, and so does its pronunciation.
                        pronunciation = "peh-oh-peh"
                    ' Inner Case 18 is a location, not an entry: it serves SelectedIndex 35, while
                    ' outer Case 18 serves SelectedIndex 17.
                    Case 18
                        match = "ZEN"
                        pronunciation = "zod-eh-en"
                    Case 17
                        match = "TAN"
                        pronunciation = "tah-ah-en"
                    Case 16
                        match = "LEA"
                        pronunciation = "el-eh-ah"
                    Case 15
                        ' OXO, like POP, reads the same both ways, as does its pronunciation; X
                        ' gets the "atz" also used in TEX and ZAX.
                        match = "OXO"
                        pronunciation = "oh-atz-oh"
                    Case 14
                        match = "VTA"
                        pronunciation = "voh-tah-ah"
                    Case 13
                        match = "ZIM"
                        pronunciation = "zod-ee-em"
                    Case 12
                        match = "LOE"
                        pronunciation = "el-oh-eh"
                    ' Location 11 is SelectedIndex 28, the 29th entry.
                    Case 11
                        match = "ICH"
                        pronunciation = "ee-kah-hoh"
                    Case 10
                        match = "ZAX"
                        pronunciation = "zod-ah-atz"
                    Case 9
                        match = "ZIP"
                        pronunciation = "zod-ee-peh"
                    ' Location 8 is SelectedIndex 25, the 26th entry.
                    Case 8
                        match = "ZID"
                        pronunciation = "zod-ee-deh"
                    Case 7
                        match = "DEO"
                        pronunciation = "deh-eh-oh"
                    Case 6
                        ' Z is "zod" wherever it falls: last here and in PAZ, first in ZOM, ZAA
                        ' and the other Z words.
                        match = "MAZ"
                        pronunciation = "em-ah-zod"
                    Case 5
                        match = "LIT"
                        pronunciation = "el-ee-tah"
                    Case 4
                        match = "PAZ"
                        pronunciation = "peh-ah-zod"
                    Case 3
                        match = "ZOM"
                        pronunciation = "zod-oh-em"
                    Case 2
                        match = "ARN"
                        pronunciation = "ah-rah-en"
                    ' Location 1 needs SelectedIndex 18, so it is the lowest value Case Else
                    ' produces from a real entry; lower indices go to the numbered outer cases.
                    Case 1
                        ' The match is inserted verbatim between fixed script words, so its
                        ' capitals and spacing show as they are; an added space would widen the
                        ' gap in EnochianText.
                        match = "LIL"
                        pronunciation = " el-eeh-el"
                End Select
                ' The chosen word sits between "MADRIAX DS PRAF " and " CHIS". The rest of this
                ' text is the same for all thirty numbered entries, so any edit to it changes
                ' every one of them.
                EnochianText.Text = "MADRIAX DS PRAF " & match & " CHIS MICAOLZ SAANIR CAOSGO OD FISIS BAL ZIZRAS IAIDA NONCA GOHULIM MICMA ADOIAN MAD I A OD BLIORB SA BA OOAONA CHIS LUCIFTIAS PERIPSOL DS ABRAASSA NONCF NETAA IB CAOSGI OD TILB ADPHAHT DAM PLOZ TOOAT NONCF GMI CALZOMA L RASD TOFGLO MARB YARRY I DOI GO OD TOR ZULP IA O DAF GOHOL CAOSGA TA BA ORD SAANIR OD CHRISTEOS YR POIL TI OB L BUS DIR TILB NOALN PA ID ORSBA OD DODRMNI ZYLNA EL ZAP TILB PARM GI PE RIP SAX OD TA QURLST BO O A PI S L NIB M OV CHO SYMP OD CHRISTEOS AG TOL TORN MIRC Q TI OB L LEL, TOM PAOMBD DILZMO ASPIAN, OD CHRISTEOS AG L TOR TORN PARACH A SYMP, CORD ZIZ DOD PAL OD FIFALZ L S MNAD OD FARGT BAMS OMAOAS CONISBRA OD AUAUOX TONUG ORS CAT BL NOASMI TAB GES LEUITH MONG VNCHI OMP TILB ORS. BAGLE MO O O AH OL CORD ZIZ L CA PI MA O IX O MAXIP OD CA CO CASB GSAA BAGLEN PI I TIANTA A BA BA LOND OD FAORGT TELOC VO V IM MA DRI IAX TIRZU O ADRIAX ORO CHA ABOAPRI TABAORI PRIAZ AR TA BAS. A DR PAN COR STA DOBIX YOL CAM PRI A ZI AR COAZIOR. OD QUASB Q TING RIPIR PA A OXT SA GA COR. VM L OD PRD ZAR CA CRG A OI VE A E CORMPT TORZV ZACAR OD ZAMRAN ASPT SIBSI BUT MONA DS SURZAS TIA BALTAN ODO CICLE QAA OD OZAMA PLAPLI IAD NA MAD."
                ' This is the same shared text in phonetic spelling. The varying word goes after
                ' "Madariatza das perifa ", at the matching position, so both boxes change in step
                ' when the entry changes.
                EnochianPhonetic.Text = "Madariatza das perifa " & pronunciation & " cahisa micaolazoda saanire caosago od fifisa balzodizodarasa Iaida. Nonuca gohulime: Micama odoianu MADA faoda beliorebe, soba ooaona cahisa luciftias peripesol, das aberaasasa nonucafe netaaibe caosaji od tilabe adapehaheta damepelozoda, tooata nonucafe jimicalazodoma larasada tofejilo marebe yareryo IDOIGO; od torezodulape yaodafe gohola, Caosaga, tabaoreda saanire, od caharisateosa yorepoila tiobela busadire, tilabe noalanu paida oresaba, od dodaremeni zodayolana. Elazodape tilaba paremeji peripesatza, od ta qurelesata booapisa. Lanibame oucaho sayomepe, od caharisateosa ajitoltorenu, mireca qo tiobela Iela. Tonu paomebeda dizodalamo asa pianu, od caharisateosa aji-latore-torenu paracahe a sayomepe. Coredazodizoda dodapala od fifalazoda, lasa manada, od faregita bamesa omaoasa. Conisabera od auauotza tonuji oresa; catabela noasami tabejesa leuitahemonuji. Vanucahi omepetilabe oresa! Bagile? Moooabe OL coredazodizoda. El capimao itzomatzipe, od cacocasabe gosaa. Bajilenu pii tianuta a babalanuda, od faoregita teloca uo uime. Madariiatza, torezodu!!! Oadariatza orocaha aboaperi! Tabaori periazoda aretabasa! Adarepanu coresata dobitza! Yolacame periazodi arecoazodiore, od quasabe qotinuji! Ripire paaotzata sagacore! Umela od perdazodare cacareji Aoiveae coremepeta! Torezodu! Zodacare od Zodameranu, asapeta sibesi butamona das surezodasa Tia balatanu. Odo cicale Qaa, od Ozodazodame pelapeli IADANAMADA!"
        End Select

    End Sub

    ''' <summary>
    ''' Runs for any mouse button, since the arguments are never read. The parameter is typed
    ''' EventArgs instead of MouseEventArgs, which VB's relaxed delegate conversion accepts. This
    ''' undoes what SecondRate_Click sets up: the pointer clip, the grey second-rate image and the
    ''' prompt.
    ''' </summary>
    Private Sub RateBox_MouseClick(sender As Object, e As EventArgs) Handles RateBox.MouseClick
        ' The flag is cleared first, so the reset runs once for each time it is set True. Further
        ' clicks do nothing until it is set True again.
        If Rates_On = True Then
            ' SecondRate_Click sets it True, so the first click on RateBox after choosing the
            ' second rate is the one that does the reset.
            Rates_On = False
            ' Assigning Nothing to this Rectangle property gives an empty rectangle, which frees
            ' the pointer from any region it was confined to.
            Cursor.Clip = Nothing
            ' The three rating pictures are reloaded from the project resources on this path only.
            ' While the flag is False, the images stay as they are.
            FirstRate.Image = My.Resources.First_Rate
            ' Puts back the image that SecondRate_Click swapped for Second_Rate_Grey. The first
            ' and third are reloaded too, so all three end on their plain images.
            SecondRate.Image = My.Resources.Second_Rate
            ' Each My.Resources image property returns a newly created Bitmap every time it is
            ' read, so these lines assign new objects even when a picture already looks the same.
            ThirdRate.Image = My.Resources.Third_Rate
            ' The prompt is hidden together with the image reset, so it is only ever hidden when a
            ' reset actually happens.
            PressEnter_lbl.Hide()

        End If

    End Sub

    ''' <summary>
    ''' Both calls go through the untyped SAPI field, so neither name nor argument count is checked
    ''' at compile time. waituntildone is called before Speak on every use, and txt is passed on
    ''' unchanged.
    ''' </summary>
    Private Sub Pronounce(txt As String)
        ' Late binding matches member names without regard to case at run time, so the lowercase
        ' spelling resolves against the object's member. If SAPI is Nothing, this first call
        ' throws and Speak is never reached.
        SAPI.waituntildone(1)
        ' Because waituntildone runs first, Speak starts only after that call returns; an
        ' exception from either call propagates to the caller of Pronounce.
        SAPI.Speak(txt)
    End Sub

End Class
