' Fills the Italian text for the numbered entries of LL, Stam and Scrt, and then sets three
' sp_lang numbers and NT_USED. Every assignment runs unconditionally, in one pass, with no
' branches or loops. A second call therefore leaves the same state as the first. Only the order of
' the two LL(626) lines matters, because the second reads the value the first stored. The indices
' are sparse and not in ascending order. Any index this routine does not write keeps whatever it
' held before the call.
Partial Module lingue
    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole effect is the values it stores. Each
    ''' statement is a plain assignment of a literal or of a string built with &amp; or +. So
    ''' nothing here can fail on bad input, and running it twice is harmless.
    ''' </summary>
    Public Sub italiano()
        ' The four upper-case header words at LL(1) to LL(4) are repeated as separate literals in
        ' Stam(1) to Stam(3) and Scrt(1) to Scrt(3). Changing one entry never changes the others,
        ' so a wording change must be made in each place.
        LL(1) = "DATA"
        LL(2) = "CLIENTE"
        LL(3) = "RIFERIMENTO"
        LL(4) = "PRINCIPALE"
        ' "USCITA" appears again, unchanged, at LL(479). The mixed-case "&Uscita" form is written
        ' twice, at LL(36) and LL(315).
        LL(5) = "USCITA"                 'Barra de menu
        LL(6) = "Refrigeranti ad Aria"
        LL(7) = "Refrigeranti ad Acqua"       'Utilita'
        LL(8) = "Calcolo delle prestazioni dei Chillers"
        LL(9) = "Termina il programma"       'Utilita'
        'Menu principale (con selezione automatica)
        LL(10) = "Calcolo delle prestazioni dei refrigeranti ad aria" 'Menu Principale
        ' LL(10) and LL(11) repeat the wording of LL(6) and LL(7) with "Calcolo delle prestazioni
        ' dei" in front. The two pairs are independent literals, so they must be kept in step by
        ' hand.
        LL(11) = "Calcolo delle prestazioni dei refrigeranti ad acqua" 'Menu Principale
        'Menu principale  (senza selezione automatica)
        LL(12) = "FLUIDO AL CONDENSATORE"
        LL(13) = "CONDENSATORE AD ARIA"
        LL(14) = "CONDENSATORE AD ACQUA"
        'Menu selezione chillers
        LL(15) = "REFRIGERANTE"
        ' Short upper-case labels such as this one and LL(468), which ends in a colon and a space,
        ' keep their exact spacing, since every character between the quotes is stored.
        LL(16) = "ALIM. ELETTRICA"
        LL(17) = "SELEZIONE"
        LL(18) = "SELEZIONE AUTOMATICA"
        LL(19) = "SELEZIONE MANUALE"
        LL(20) = "Modelli disponibili con la configurazione scelta"
        LL(21) = "CALCOLO PRESTAZIONI"
        LL(22) = "PAGINA PRECEDENTE"
        LL(23) = "Va alla pagina di calcolo delle prestazioni"
        LL(24) = "Va al menu principale"
        ' The same referral sentence ends many messages here and further down, such as LL(26),
        ' LL(28), LL(63) and LL(66). Each copy is typed out in full rather than taken from a
        ' shared entry, so renaming the contact means editing every occurrence.
        LL(25) = "Solamente la gamma Polair (NGB) è disponibile con il freon R134a. Per altri modelli prego rivolgersi a Seldelio lanrotec."
        LL(26) = "Prego rivolgersi a Seldelio lanrotec per essiccatori con R134a e alimentazione a 60 Hz"
        LL(27) = "Modelli a 60Hz"
        LL(28) = "E' disponibile solamente la gamma MDH/MGH. Per altri modelli prego rivolgersi a Seldelio lanrotec."
        'Procedure di input
        LL(29) = "Utilizzare solamente numeri"
        LL(30) = "Dati"
        ' LL(31) forbids commas as decimal or thousands separators. LL(32) holds the one-word
        ' companion text, "Virgole", stored separately from the sentence.
        LL(31) = "Non utilizzare la virgola per indicare i decimali o le migliaia!"
        LL(32) = "Virgole"
        LL(33) = "Calcolo Prestazioni"
        ' If used as a Windows Forms caption, the & marks the next letter as the keyboard access
        ' key and is not drawn. "SPECIFICHE &TECNICHE" would show without the ampersand, with T as
        ' the key. A visible ampersand would need &&.
        LL(34) = "SPECIFICHE &TECNICHE"
        LL(35) = "Spec. Tecn."
        LL(36) = "&Uscita"
        'Pagina Dati Cliente Chillers con selezione automatica
        LL(37) = "Portata acqua"
        ' The same text, "Percentuale glicole (in peso)", is stored at LL(38), LL(43) and LL(46)
        ' as three separate entries. Editing one leaves the other two as they were.
        LL(38) = "Percentuale glicole (in peso)"
        LL(39) = "Temp. acqua in ingresso"
        LL(40) = "Dew point richiesto"
        LL(41) = "Pressione in aspirazione"

        'pagina dati cliente chillers senza selezione automatica
        LL(42) = "Temp. acqua in uscita"
        LL(43) = "Percentuale glicole (in peso)"
        LL(44) = "Temperatura ambiente"
        LL(45) = "Temperatura raffredd."
        LL(46) = "Percentuale glicole (in peso)"
        LL(47) = "Potenza"
        ' LL(48) has the same text as LL(820). Stam(187) holds the same words with a leading
        ' space, so the three must be changed together if the wording changes.
        LL(48) = "N° Compressori / Circuiti"
        LL(49) = "Coeff. di sporcamento al cond."
        'selezione chillers con selez. automatica
        LL(50) = "SELEZIONE"
        '
        LL(51) = "Prestazioni modello selezionato"
        LL(52) = "Scarto Portata %"
        LL(53) = "DP"
        'Modulo selezione Modelli (senza selezione automatica)
        LL(54) = "PAGINA PREC."
        '
        LL(55) = "Prestazioni dell'essiccatore scelto"
        LL(56) = "Seleziona i modelli"
        LL(57) = "Vai alla pagina precedente"
        LL(58) = "RITORNO ALL'INIZIO"
        LL(59) = "Dati insufficienti"
        LL(60) = "Dati"
        LL(61) = "Terminare il programma?"
        LL(62) = "Nessun modello è adatto a questa applicazione. "
        ' LL(65) is written before LL(63) and LL(64), but each assignment targets its own index.
        ' The textual order has no effect on the final contents; only the index in parentheses
        ' decides where the text lands.
        LL(65) = "Controllare i dati o rivolgersi a Seldelio lanrotec."
        '
        LL(63) = "Rivolgersi a Seldelio lanrotec."
        LL(64) = "Selezione"
        LL(66) = "Prego rivolgersi a Seldelio lanrotec."
        LL(67) = "Scelta modello"
        '
        LL(68) = "La portata d'aria non può essere nulla o negativa. Controllare i dati."
        LL(69) = "La portata d'acqua è troppo bassa. Utilizzare un valore maggiore o rivolgersi a Seldelio lanrotec."
        LL(70) = "Portata"
        '
        LL(71) = "La massima temperatura di ingresso è"
        ' LL(771), LL(772), LL(773) and LL(776) are set among much lower indices next to related
        ' messages. The values 774, 775 and 777 to 779 are set near the end. Their place in the
        ' source does not matter, only the number.
        LL(771) = "Prego controllare la temperatura o rivolgersi a Seldelio lanrotec."
        LL(72) = "La minima temperatura di ingresso è"
        LL(73) = "Temperatura di ingresso"
        '
        LL(74) = "La massima pressione di esercizio è"
        LL(772) = "Controllare la pressione o rivolgersi a Seldelio lanrotec."
        LL(75) = "La minima pressione di esercizio è"
        LL(76) = "La massima pressione di esercizio per questa applicazione è"

        ' Like most limit messages in this block, the text stops at "è" with no number. The
        ' sentence therefore carries no limit of its own, and any value shown with it has to be
        ' added to the text afterwards.
        LL(77) = "Il massimo valore del punto di rugiada è"
        LL(78) = "Il minimo valore del punto di rugiada è"
        LL(79) = "Dew point"
        '
        LL(80) = "La massima pressione di aspirazione è"
        LL(81) = "La minima pressione di aspirazione è"
        LL(82) = "Pressione in aspirazione"
        '
        LL(83) = "La massima temperatura dell'acqua in uscita è"
        LL(84) = "La minima temperatura dell'acqua in uscita è"
        LL(85) = "Temperatura"
        '
        LL(86) = "La massima percentuale di glicole è 30%."
        LL(87) = "La minima percentuale di glicole è 0%."
        LL(88) = "Umidità relativa in aspirazione"
        '
        LL(89) = "La massima temperatura ambiente è"
        LL(90) = "La minima temperatura di ingresso dell'aria di raffreddamento è"
        LL(91) = "Temperatura ambiente"
        '
        LL(92) = "La massima temperatura di ingresso dell'aria di raffreddamento per questa applicazione è"
        LL(773) = "Utilizzare il freon R134a o rivolgersi a Seldelio lanrotec."
        LL(93) = "La massima temperatura di ingresso dell'acqua al condensatore è"
        LL(94) = "La minima temperatura di ingresso dell'acqua al condensatore è"
        LL(95) = "Temperatura acqua"
        '
        LL(96) = "La massima temperatura di condensazione è"
        LL(97) = "La minima temperatura di condensazione è"
        ' LL(98) ends with "di almeno" and no trailing space. So any quantity placed right after
        ' it would touch the last word unless the added text starts with a space.
        LL(98) = "La differenza fra la temperatura di condensazione e la temperatura di ingresso dell'acqua deve essere di almeno"
        '
        LL(99) = "Il massimo coefficiente di sporcamento è"
        LL(100) = "Livello di pressione acustica"
        '
        LL(101) = "Il coefficiente di sporcamento non può essere negativo."
        LL(102) = "La massima percentuale di glicole è 55%."
        LL(103) = "La percentuale di glicole non può essere negativa."
        LL(104) = "Glicole"
        '
        LL(105) = "La massima pressione di esercizio per gli LCD è"
        LL(106) = "Pressione"
        LL(107) = "La minima pressione di esercizio per gli LCD è"
        LL(108) = "Perdite di carico gas"
        LL(109) = "Le perdite di carico lato aria sono maggiori del 10% della pressione di esercizio. Utilizzare un'altro modello o rivolgersi a Seldelio lanrotec."
        ' LL(110) starts with a space. If it is placed after another message, the two sentences
        ' stay separated. The same holds for LL(117) and LL(776).
        LL(110) = " Controllare i dati inseriti o rivolgersi a Seldelio lanrotec."
        ' The percentage thresholds in these pressure-drop messages are fixed in the wording: 10%
        ' in LL(109), 15% in LL(161) and 20% in LL(182) and LL(245). Editing a figure here changes
        ' only the message text.
        LL(111) = "Le perdite di carico lato acqua sono troppo alte. Utilizzare un modello più grande o rivolgersi a Seldelio lanrotec."
        LL(112) = "Perdite di carico acqua"
        '
        LL(113) = "Per gli essiccatori MDH/MGH la minima temperatura di condensazione è"
        LL(114) = "La minima temperatura di condensazione per i LED è"
        LL(115) = "La temperatura di condensazione è troppo alta."
        LL(776) = " Provare con un altro modello o con una più bassa temperatura dell'aria di raffreddamento o rivolgersi a Seldelio lanrotec."

        LL(116) = "Le perdite di carico lato aria sono troppo alte: provare con un altro modello o rivolgersi a Seldelio lanrotec."
        LL(117) = " Provare con un altro modello o con il freon R134a o rivolgersi a Seldelio lanrotec."
        'Risultati Chillers (senza selezione automatica)
        LL(118) = "RISULTATI"
        LL(119) = "Massima portata d'aria"
        LL(120) = "MODELLO CHILLER"
        LL(121) = "Temperatura di congelamento"
        LL(122) = "Temperatura ambiente"
        LL(123) = "Temp. acqua in uscita"
        LL(124) = "Perdite di carico aria"
        LL(125) = "Potenza assorbita dal compressore"
        LL(126) = "Prevalenza disponibile"
        LL(127) = "Temp. fluido di raffr. al cond."
        LL(128) = "Resa frigorifera richiesta"
        LL(129) = "Portata richiesta"
        LL(130) = "Fluido di raffr. al condensatore"
        LL(131) = "Alimentazione elettrica"
        LL(132) = "Portata acqua"
        LL(133) = "Perdite di carico lato acqua"
        LL(134) = "Altra altern."
        LL(135) = "CAMBIA TUTTI I DATI"
        ' LL(136) starts with "*:" to explain an asterisk marker. LL(265) uses "(**):", and
        ' LL(309), LL(310) and LL(435) follow the same pattern, so each footnote text pairs with a
        ' marker written in some other label.
        LL(136) = "*: riferiti alla massima portata d'aria"
        LL(137) = "Prova un altro modello"
        LL(138) = "Cancellare un'alternativa!"
        LL(139) = "Nuovo lavoro"
        LL(140) = "Alternativa"
        LL(141) = "Dati non disponibili"
        LL(142) = "Stampante"
        '
        LL(143) = "La minima temperatura di condensazione per gli essiccatori PoleStar è"
        '
        LL(144) = "&MISCELE"
        LL(145) = "&Informazioni Generali"
        LL(146) = "&Modelli disponibili"
        LL(147) = "&Specifiche materiali"
        LL(148) = "&Misure di rumorosità"
        '
        LL(149) = "ACA / NAH DATI"
        LL(150) = "DATI"
        LL(151) = "Calcolo delle Prestazioni dei Refrigeranti ad Aria  Modelli ACA / NAH"
        'pagina dati ACA / NAH con selezione automatica
        '------------------------DATA PAGE -----------------------------------------------
        LL(152) = "Temperatura ingresso gas"
        LL(153) = "GAS"
        LL(154) = "Portata gas"
        LL(155) = "Pressione di esercizio gas"
        LL(156) = "Pressione di aspirazione gas"
        LL(157) = "Temperatura di aspirazione gas"
        '
        LL(158) = " - Parte 1"
        ' Each suffix, like LL(783), starts with space, dash, space. Placed after a title it gives
        ' "Title - Parte 2" without needing an extra separator.
        LL(159) = " - Parte 2"
        LL(160) = "MODELLO COLONNA"
        LL(161) = "Le perdite di carico lato aria sono maggiori del del 15% della pressione di esercizio. Provare con un altro modello o rivolgersi a Seldelio lanrotec."

        LL(162) = "Umidità relativa in aspirazione gas"
        LL(163) = "Temperatura aria di raffreddamento"
        LL(164) = "Coefficiente di sporcamento"
        '-------------------------------PRESTAZIONI ------------------------------------------------------
        LL(165) = "&Specifiche Tecniche"
        LL(166) = "Aria"
        ' The gas names are split across two ranges. LL(166) to LL(172) hold seven names and
        ' LL(485) to LL(491) hold seven more. Nothing between 492 and 499 is assigned here.
        LL(167) = "Azoto"
        LL(168) = "Argon"
        LL(169) = "Elio"
        LL(170) = "Etano"
        LL(171) = "Etilene"
        LL(172) = "Propano"

        LL(173) = "1 PASSO"
        LL(174) = "3 PASSI (std)"
        ' The pass counts are written as 1, 3, 2 at LL(173), LL(174), LL(175). The index, not the
        ' number in the text, is what identifies each entry.
        LL(175) = "2 PASSI (std)"

        LL(176) = "Selezionare il numero di passi?"
        LL(177) = "Passi"
        '
        LL(178) = "Con le condizioni di aspirazione date il gas è saturo all'ingresso."
        LL(179) = "Condizioni di aspirazione"
        LL(180) = "Il contenuto di umidità all'ingresso è troppo alto. Prego controllare le condizioni di aspirazione o rivolgersi a Seldelio lanrotec."
        LL(181) = "Contenuto di umidità all'ingresso"
        LL(182) = "Le perdite di carico lato gas sono maggiori del 20% della pressione di esercizio. Provare con un altro modello o rivolgersi a Seldelio lanrotec."
        LL(183) = " Perdite di carico lato gas"
        LL(184) = "Inlet temperature"
        LL(185) = "La temperatura di ingresso del gas è troppo bassa. Controllare le temperature di ingresso del gas e dell'aria di raffreddamento o rivolgersi a Seldelio lanrotec."

        LL(186) = "La massima portata di gas è"
        LL(187) = "La portata di gas non può essere negativa. Controllare i dati."
        '
        LL(188) = "La massima temperatura dell'aria di raffreddamento è"
        LL(189) = "La minima temperatura dell'aria di raffreddamento è"
        '
        LL(190) = "La massima pressione di esercizio per i refrigeranti tipo ACA è"
        LL(191) = "La massima pressione di esercizio per questo modello è"
        LL(192) = "Scegliere un modello più piccolo o rivolgersi a Seldelio lanrotec."

        LL(193) = "La massima pressione di esercizio per i refrigeranti tipo NAH è"
        LL(194) = "La minima pressione di esercizio è"
        '
        LL(195) = "La massima pressione di aspirazione del gas è"
        LL(196) = "La minima pressione di aspirazione del gas è"
        '
        LL(197) = "La massima temperatura di aspirazione del gas è"
        LL(198) = "La minima temperatura di aspirazione del gas è"
        '
        LL(199) = "Temperatura uscita gas"
        LL(200) = "Temperatura uscita aria di raffr."
        LL(201) = "Portata aria di raffreddamento"
        LL(202) = "Perdite di carico lato gas (scamb.)"
        LL(203) = "Perdite di carico lato gas (sep.)"
        LL(204) = "Perdite di carico lato gas (tot.)"
        LL(205) = "Calore scambiato"
        LL(206) = "Condensa"
        '------------------------------------RISULTATI ACA / NAH -------------------------------------------------
        LL(207) = "ACA / NAH   Risultati"
        LL(208) = "Va alla pagina dati"
        LL(209) = "MODELLO"
        LL(210) = "Gas"
        LL(211) = "Alternativa"
        'Menu' specifiche materiali ACA/NAH
        LL(212) = "MISCELA"
        LL(213) = "Modelli &WCA and NCE"
        LL(214) = "Modelli &NHF/NVF/NHE/NVE"
        LL(215) = "&Modelli disponibili"
        LL(216) = "&Materiali degli scambiatori"
        LL(217) = "Materiali dei &separatori"
        'Pagina dati WHE
        LL(218) = "WHE  Dati"
        LL(219) = "Calcolo delle prestazioni dei REFRIGERANTI AD ACQUA"
        LL(220) = "Temperatura acqua di raffreddamento"
        LL(221) = "Portata d'acqua"
        LL(222) = "Percentuale di glicole"
        LL(223) = "% (in peso)"
        ' The existing note gives 17 characters. "SCELTA MODELLI" is 14 characters (6 + 1 space +
        ' 7), so it fits with three to spare.
        LL(224) = "SCELTA MODELLI"       '17 caratteri
        LL(225) = "Va alla scelta dei modelli"
        '
        LL(226) = "La temperatura di ingresso del gas è troppo bassa. Controllare le temperature di ingresso del gas e dell'acqua di raffreddamento o rivolgersi a Seldelio lanrotec."
        LL(227) = "Portata gas"
        LL(228) = "La massima temperatura dell'acqua di raffreddamento è"
        LL(229) = "La minima temperatura dell'acqua di raffreddamento è"
        LL(230) = "La portata d'acqua non può essere negativa!"
        LL(231) = "La minima portata d'acqua è"
        'Pagina selezione modelli WHE
        LL(232) = "NWE piccoli"
        LL(233) = "WCA non std."
        LL(234) = "2 Omega Rame"
        LL(235) = "2 Omega Inox"
        LL(236) = "Lisci Rame"
        LL(237) = "Lisci Inox"
        LL(238) = "Tubi e Materiali"
        ' "MODELLI  WHE" has two spaces in the middle, for 12 characters in all: 7 + 2 + 3.
        ' Removing a space would change both the length and the look of the label.
        LL(239) = "MODELLI  WHE"          '17 caratteri
        LL(240) = "Lunghezze tubi"
        LL(241) = "Separatori disponibili"
        LL(242) = "Va alla pagina dati"
        '
        LL(243) = "Selezionare un modello standard?"
        LL(244) = "Modello Standard"
        '
        LL(245) = "Le perdite di carico lato gas sono maggiori del 20% della pressione di esercizio. Scegliere un nuovo modello o rivolgersi a Seldelio lanrotec."
        LL(246) = "Le perdite di carico lato acqua nella colonna sono maggiori di 100 kPa. Usare una portata d'acqua più bassa, provare con un nuovo modello o rivolgersi a Seldelio lanrotec."
        LL(247) = "Perdite di carico acqua"
        'Output modello
        LL(248) = "Risultati"
        LL(249) = "Modello separatore"
        LL(250) = "Tipo di tubo"
        LL(251) = "Lunghezza tubo"
        LL(252) = "Gas"
        LL(253) = "Temperatura uscita gas"
        LL(254) = "Temperatura uscita acqua di raffr."
        LL(255) = "Portata acqua di raffreddamento"
        LL(256) = "Perdite di carico lato acqua"
        LL(257) = "Altro modello"
        LL(258) = "Percentuale di glicole (in peso)"
        ' The phrase "Coeff.publice di scambio" recurs in LL(262), Stam(70), Stam(71), Stam(107),
        ' Stam(108) and the Scrt(27), Scrt(28), Scrt(117) and Scrt(118) lines. A search for
        ' "publice" finds every copy that shares this wording.
        LL(259) = "(Coeff.publice di scambio)*(sup. di scambio)"
        LL(260) = "Umidità in ingresso allo scambiatore"
        LL(261) = "Umidità in uscita allo scambiatore"
        LL(262) = "Coefficiente publice di scambio (**)"
        LL(263) = "Coefficiente di scambio lato gas (**)"
        LL(264) = "Coefficiente di scambio lato acqua (**)"
        LL(265) = "(**): riferito alla superficie del tubo liscio"
        LL(266) = "Va alla pagina selezione modelli"
        'Stampa su file
        LL(267) = "Il file  "
        ' LL(267) ends with two spaces and LL(284) starts with two spaces. If a file name is
        ' placed between them, the result reads "Il file  name  esiste già...", with two spaces on
        ' each side of the name.
        LL(268) = "File esistente"
        LL(269) = "Scrittura su file"
        LL(270) = "Nome del file"
        LL(271) = "Directories"
        LL(272) = "Tipo di file"
        LL(273) = "Disco"
        LL(274) = "Commenti"
        LL(275) = "ANNULLA"
        LL(276) = "Salva il file come"
        LL(277) = "E' avvenuto un errore di tipo  "
        ' LL(277) and each of LL(278) to LL(282) end with spaces. LL(285) is a full stop followed
        ' by two spaces, so whatever follows any of them is already spaced away from the text.
        LL(278) = "File già aperto. "
        LL(279) = "Nome di file sbagliato. "
        LL(280) = "Disco pieno. "
        LL(281) = "Disco non pronto. "
        LL(282) = "Percorso non trovato. "
        LL(283) = "Se l'errore è stato corretto fare click su riprova, altrimenti fare click su annulla."
        LL(284) = "  esiste già. Sostituire il vecchio file?"
        LL(285) = ".  "
        '' Nuova Versione LL da 286 a 518
        LL(286) = "Cliente:"
        LL(287) = "Riferimento:"
        'pagina selezione del numero di gas
        LL(288) = "NUMERO DI GAS"
        'Pagina selezione della miscela
        LL(289) = "MISCELE"
        LL(290) = "Percentuale in Volume  %"
        LL(291) = "Totale"
        LL(292) = "Legge i dati della miscela e ritorna alla pagina di input"
        ' The counts and percentages here (a gas count of at most 7 and at least 1, a percentage
        ' between 0 and 100) appear only as wording. These lines store messages; they do not check
        ' any value.
        LL(293) = "Il massimo numero di gas è 7."
        LL(294) = "Il numero di gas non può essere inferiore a 1."
        LL(295) = "Prego selezionare un altro gas."
        LL(296) = "I gas selezionati sono troppi."
        LL(297) = "La percentuale del gas non può essere maggiore di 100."
        LL(298) = "Percentuale"
        LL(299) = "La percentuale del gas non può essere inferiore a 0."
        LL(300) = "La percentuale totale dei gas non può essere maggiore del 100%."
        LL(301) = "La percentuale totale dei gas non è 100%."
        LL(302) = "PAG. PREC."
        'pagina dati ACA / NAH senza selezione automatica
        '------------------------------DATI PRESTAZIONI------------------------------------------------
        LL(303) = "Numbero di gas"
        LL(304) = " Controllare i dati e poi fare click su OK."
        LL(305) = "Gamma ACA / NAH"
        LL(306) = "UNITA'"
        LL(307) = "SCAMBIATORE"
        LL(308) = "SEPARATORE"
        LL(309) = "*: dal modello ACA 000-C al modello ACA 012-C"
        LL(310) = "**: tutti i modelli superiori al ACA 012-C"
        LL(311) = "Modelli Disponibili"
        LL(312) = "abbinato a"
        ' The & operator joins the pieces when this line runs, so LL(313) holds one finished
        ' string. Chr(179) is turned into a character using the current ANSI code page, so the
        ' character stored depends on that setting.
        LL(313) = "Ogni modello di scambiatore o separatore è identificato da un suffisso numerico di tre digits che corrisponde alla portata nominale in m" & Chr(179) & "/min a 7 barg"
        LL(314) = "Modelli disponibili"       'Modulo Scelta modelli chillers
        LL(315) = "&Uscita"                   'Voce di uscita
        LL(316) = "&Ritorno all'inizio"       'Voce di menu principale
        LL(317) = "&Pagina precedente"        'Voce di menu principale
        LL(318) = "St&ampa"
        LL(319) = "&Tutto"
        LL(320) = "&Dati del singolo modello" 'Voce menu stampa
        'Scelta Modelli 015 -057
        LL(321) = "MODELLO NGB-NXB"
        LL(322) = "Alimentazione elettrica"
        LL(323) = "Potenza assorbita (kW) - (1)"
        LL(324) = "Massima potenza assorbita (kW)"
        LL(325) = "Portata aria"
        LL(326) = "R.P.M. nominale"
        LL(327) = "Attacchi aria"
        ' The pressure limits in these labels are written as text. "16 barg" here pairs with "232
        ' psig" in LL(617), because 16 × 14.5038 ≈ 232.06; LL(355) "10 barg" pairs with LL(620)
        ' "145 psig" the same way.
        LL(328) = "MASSIMA PRESSIONE DI ESERCIZIO = 16 barg"
        LL(329) = "Polair Specifiche Tecniche   R22"
        LL(330) = "SPECIFICHE DEL COMPRESSORE"
        ' The long run of spaces before "pompa std" is kept exactly as written. LL(833) carries
        ' nearly the same footnote with " - " in its place, so the two are not interchangeable.
        LL(331) = "(1) : a 20°C temp. ingresso acqua, 15°C temp. uscita acqua, 25°C temp. ambiente,             pompa std"
        LL(332) = "PROTEZIONE ELETTRICA : IP44"
        LL(333) = "SPECIFICHE DEL CONDENSATORE AD ARIA E DEL VENTILATORE ASSIALE"
        LL(334) = "DIMENSIONI E PESI DEI CHILLERS"
        LL(335) = "ATTACCHI ARIA COMPRESSA"
        LL(336) = "PROFONDITA' "
        LL(337) = "LARGHEZZA "
        LL(338) = "ALTEZZA "
        LL(339) = "PESO "
        LL(340) = "Potenza assorbita (W)"
        LL(341) = "Fare doppio click sul modello che interessa"
        LL(342) = "Stampa"
        LL(343) = "Polair Specifiche Tecniche   R134a"
        LL(344) = "MODELLO NGB"
        'Scelta Modelli Chillers ICE
        LL(345) = "MODELLO ICE"
        LL(346) = "Drystar Specifiche Tecniche  R22 / R407C"
        LL(347) = "ALTEZZA (mm) - vers. A/W"
        LL(348) = "ATTACCHI ARIA COMPRESSA E CONDENSATORE AD ACQUA"
        LL(349) = "Attacchi acqua"
        LL(350) = "MASSIMA PRESSIONE DI ESERCIZIO = 12 barg"
        LL(351) = "Potenza assorbita (kW)"
        LL(352) = "(1): a 35°C temp. ing. - 25°C temp. ambiente - 3°C PDP - 7 barg pressione - (2): alle estreme condizioni di lavoro"
        LL(353) = "ATTACCHI ACQUA"
        LL(354) = "LED Specifiche Tecniche  R22 / R407C"
        LL(355) = "MASSIMA PRESSIONE DI ESERCIZIO = 10 barg"
        LL(356) = "MODELLO HLS"
        ' LL(557) is the Fahrenheit form of this footnote: 35°C is 95°F, 25°C is 77°F, 40°C is
        ' 104°F and 3°C is 37.4°F. Also, 7 barg × 14.5038 ≈ 101.5 psig, so both must be edited
        ' together to stay consistent.
        LL(357) = "(1) : a 35°C temp. in ingresso - 25°C acqua - 3°C PDP - 7 barg pressione - 40°C temp. di conden."
        LL(358) = "(2) : alle estreme condizioni di esercizio (Tevap. = 10°C; Tcond = 60°C)"
        'Choose materials
        LL(359) = "Materiali degli Scambiatori"
        LL(360) = "PARTICOLARI"
        LL(361) = "Tubi"
        LL(362) = "Alette"
        LL(363) = "Carenatura"
        LL(364) = "Piastre tubiere"
        LL(365) = "Pale ventilatore"
        LL(366) = "Materiali dei Separatori"
        LL(367) = "Specifiche materiali"
        LL(368) = "Mantello"
        LL(369) = "Elemento centrifugo"
        LL(370) = "Distanziatore"
        LL(371) = "Diaframma"
        LL(372) = "Tirante"
        LL(373) = "Rame"
        LL(374) = "Alluminio"
        LL(375) = "Acciaio galvanizzato"
        LL(376) = "Acciaio al carbonio"
        LL(377) = "Zinco"
        LL(378) = "Materiali dei Separatori standard"
        'Available models
        LL(379) = "Gamma NHF/NVF/NHE/NVE"
        LL(380) = "SCAMBIATORI A FASCIO TUBIERO FISSO PER INSTALLAZIONE ORIZZONTALE E GRANDI PORTATE DI GAS"
        LL(381) = "SCAMBIATORI A FASCIO TUBIERO FISSO PER INSTALLAZIONE VERTICALE E GRANDI PORTATE DI GAS"
        LL(382) = "SCAMBIATORI A FASCIO TUBIERO ESTRAIBILE PER INSTALLAZIONE ORIZZONTALE E GRANDI PORTATE DI GAS"
        LL(383) = "SCAMBIATORI A FASCIO TUBIERO ESTRAIBILE PER INSTALLAZIONE VERTICALE E GRANDI PORTATE DI GAS"
        LL(384) = "MODELLI DISPONIBILI"
        ' Models avalilable
        LL(385) = "Gamma WCA e NCE"          ' 17 Character
        LL(386) = "SCAMBIATORI A FASCIO TUBIERO FISSO PER PICCOLE PORTATE DI GAS DAL MODELLO 001 AL 012"
        LL(387) = "SCAMBIATORI A FASCIO TUBIERO ESTRAIBILE PER PICCOLE PORTATE DI GAS"
        LL(388) = "SCAMBIATORI A FASCIO TUBIERO FISSO PER PICCOLE PORTATE DI GAS DAL MODELLO 016 AL 032"
        ' LL(388) and LL(389) hold identical text. They are still two separate entries, so
        ' changing one does not update the other.
        LL(389) = "SCAMBIATORI A FASCIO TUBIERO FISSO PER PICCOLE PORTATE DI GAS DAL MODELLO 016 AL 032"
        LL(390) = "QUESTI MODELLI SONO DISPONIBILI SOLO IN VERSIONE STANDARD"
        LL(391) = "Ausiliario : 110/1/50"


        'Scelta modelli EMU Drystar
        LL(392) = "ESSICCATORI EMU: SPECIFICHE RADIATORI E GRUPPO POMPE"
        LL(393) = "Modello radiatore"
        LL(394) = "Potenza ass. radiat. (kW)"
        LL(395) = "Potenza ass. pompa (kW)"
        ' This label ends in Chr(179) and "/h)" joined by &. Like LL(313), the character depends
        ' on the code page at run time rather than on a literal typed in the source.
        LL(396) = "Portata acqua-glicole (m" & Chr(179) & "/h)"
        'Scelta Modelli LCD
        LL(397) = "LCD Specifiche Tecniche   R22"
        LL(398) = "MODELLO LCD"
        LL(399) = "(1): a 35°C temp. ingresso - 40°C temp. condensazione - 3°C PDP - 7 barg pressione  - (2): alle estreme condizioni di lavoro"
        LL(400) = "Protezione Elettrica : IP44"

        LL(401) = "NWF: fascio tubiero fisso per grandi portate di gas"
        ' LL(402) ends in the middle of a phrase ("bulloni in") and LL(403) continues it ("acciaio
        ' al carbonio."). The two entries form one sentence and must be reworded as a pair.
        LL(402) = "Flange e c. flange sono in acciaio al carbonio (per l'acciaio inox chiedere a dh lanrotec). Guarnizioni prive di amianto; bulloni in"
        LL(403) = "acciaio al carbonio.  ANTICORODAL è una lega di alluminio."
        LL(404) = "NWE: fascio tubiero estraibile per grandi portate di gas"
        ' LL(405) also stops mid-phrase, "bulloni in Acciaio". LL(412) begins with "al Carbonio.",
        ' the words that complete it.
        LL(405) = "Le flange sono in Acciaio al Carbonio (per l'acciaio inox chiedere a dh lanrotec). Guarnizioni prive di amianto; bulloni in Acciaio"
        LL(406) = "MANTELLO"
        LL(407) = "TUBI"
        LL(408) = "Piastre tubiere"
        LL(409) = "DIAFRAMMI"
        LL(410) = "RIDUZIONI"
        LL(411) = "WCA: fascio tubiero fisso per piccole portate di gas"
        LL(412) = "al Carbonio. L'O-Ring è in gomma; il supporto dell'O-Ring è in AISI 316."
        LL(413) = "Materiali degli Scambiatori di Calore"
        LL(414) = "Ottone"
        LL(415) = "MODELLI DISPONIBILI"
        LL(416) = "SCAMBIATORI DI CALORE"
        LL(417) = "SEPARATORI"
        LL(418) = "SCAMBIATORI A FASCIO TUBIERO FISSO"
        LL(419) = "SCAMBIATORI A FASCIO TUBIERO ESTRAIBILE"
        LL(420) = "Modelli Disponibili"
        LL(421) = "Lunghezza Tubi"
        LL(422) = "Diametro Esterno Tubi"
        LL(423) = "Passo Tubi"
        LL(424) = "Numero Diaframmi"
        LL(425) = "Passo Diaframmi"
        LL(426) = "Modello Separatore"
        LL(427) = "Superficie di Scambio lato Gas*"
        LL(428) = "Superficie di Scambio lato Acqua"
        LL(429) = "Diametro Esterno Fasciame"
        LL(430) = "Attacchi lato Gas"
        LL(431) = "Attacchi lato Acqua"
        LL(432) = "VERSIONI"
        LL(433) = "Peso Separatore (kg)"
        LL(434) = "Attacchi uscita separatore"
        LL(435) = "*: La superficie lato gas si riferisce ai tubi con inserti interni."
        LL(436) = "Specifiche Tecniche"
        LL(437) = "Peso (kg)"
        LL(438) = "Separatori"
        LL(439) = "Attacchi uscita del separatore e dello scambiatore"
        LL(440) = "Modelli"
        ' The exponent is written as plain text, "10^(-5)". The trailing symbol is Chr(178),
        ' appended at run time, so it too depends on the active code page.
        LL(441) = "MISURE DI LIVELLO DI PRESSIONE ACUSTICA IN DB vs. 2 x 10^(-5) N/m" & Chr(178)
        LL(442) = "Misure di Rumorosità"
        LL(443) = "FREQUENZA Hz"
        LL(444) = "MODELLI"
        LL(445) = "SPECIFICHE DELLA BATTERIA"
        LL(446) = "Superficie Interna"
        LL(447) = "Numero di Ranghi"
        LL(448) = "Pesi (kg)"
        LL(449) = "Diametro Tubi"
        LL(450) = "Superficie Esterna"
        LL(451) = "Area Frontale"
        LL(452) = "Alette per Pollice"
        LL(453) = "Attacchi Gas"
        LL(454) = "SPECIFICHE DEL VENTILATORE"
        LL(455) = "Diametro Nominale Ventola"
        LL(456) = "Volume Aria"
        LL(457) = "RPM Nominale"
        LL(458) = "Potenza Nominale Assorbita"
        LL(459) = "Protezione Elettrica del Motore"
        LL(460) = "Numero Pale"
        LL(461) = "Prevalenza"
        LL(462) = "Motore"
        LL(463) = "Corrente Nominale"
        LL(464) = "Classe Isolamento Motore"
        LL(465) = "(Altri voltaggi e frequenze sono disponibili a richiesta)"
        LL(466) = "PESI"
        LL(467) = "SPECIFICHE DEL VENTILATORE (NUMERO DUE VENTILATORI INSTALLATI)"
        LL(468) = "ALIM. ELETTR.: "
        '
        LL(469) = "PoleStar Specifiche Tecniche  R407C / R22 "
        LL(470) = "MODELLO ICE"
        LL(471) = "*: Valori soggetti ad aggiornamento."
        LL(472) = "MODELLO PGE-PXE "
        LL(473) = "Resa frigorifera fornibile"
        '
        LL(474) = "La massima pressione di esercizio per gli essiccatori PoleStar (dal modello 022 al 900) è"
        ' LL(475) ends with a question, and LL(243) and LL(61) are also phrased as yes/no
        ' questions. LL(476) holds the matching asterisk footnote.
        LL(475) = "E' disponibile una versione speciale per pressioni fino a 16 barg. Selezionare un PoleStar nella versione /16 barg?"
        LL(476) = "*: Modelli disponibili in versione speciale"
        LL(477) = "La pressione, la temperatura e l'umidità relativa in aspirazione sono incopatibili. Prego controllare le condizioni di aspirazione o rivolgersi a Seldelio lanrotec."
        LL(478) = "Condizioni di aspirazione"
        '
        'Stampa su file
        LL(479) = "USCITA"
        LL(480) = "Stampa in corso ..."
        'specifiche polestar 60HZ
        LL(481) = "PoleStar /60 Hz (UL Conformity) Specifiche Tecniche  R407C / R22 "
        '
        LL(482) = "MAX PRESSIONE DI ESERCIZIO = "
        LL(483) = "MONOFASE"
        LL(484) = "TRIFASE"
        '
        LL(485) = "Ossigeno"
        LL(486) = "Idrogeno"
        LL(487) = "Monoss. carbonio"
        LL(488) = "Anidr. carbonica"
        LL(489) = "Acetilene"
        LL(490) = "Ammoniaca"
        LL(491) = "Gas naturale"
        '
        LL(500) = "Unità di &misura"           'Barra menu'
        '
        'Data Module
        LL(501) = "&DATA"
        LL(502) = "Modulo Offerta"
        LL(503) = "Genera il modulo dell'offerta"
        LL(504) = "Selezioni da inserire nell'Offerta"
        LL(505) = "Offerta/Venditore"
        '
        LL(506) = "Cliente"
        LL(507) = "PreFiltri"
        LL(508) = "PostFiltri"
        '
        LL(509) = "Codice Offerta"
        LL(510) = "Zona"
        LL(511) = "Venditore"
        LL(512) = "Telefono"
        LL(513) = "Riferimento"
        '
        LL(514) = "Azienda"
        LL(515) = "Indirizzo"
        LL(516) = "C.A.P. - Città (Provincia)"
        '
        LL(517) = "Annulla"
        LL(518) = "Genera Offerta"
        LL(519) = "Torna alla pagina precedente"
        LL(520) = "Prosegue generando l'offerta"
        '
        LL(530) = "La velocità nel separatore è troppo alta: provare con un altro modello o rivolgersi a Seldelio lanrotec."
        LL(531) = "Velocità nel separatore"
        ' LL(530) and LL(532) share the same opening clause but end differently. LL(531) holds the
        ' short phrase for the same topic.
        LL(532) = "La velocità nel separatore è troppo alta: la portata è stata limitata al valore assunto in corrispondenza della velocità massima"

        '' FINE NUOVA VERSIONE
        '
        '
        LL(557) = "(1) : a 95°F temp. in ingresso, 77°F acqua, 37.4°F PDP, 101.5 psig pressione, 104°F temp. di conden."
        LL(558) = "(1): a 35°C temp. ingresso, 25°C temp. ambiente, 3°C PDP, 40 barg pressione"
        LL(559) = "(1): a 95°F temp. ingresso, 77°F temp. ambiente, 38°F PDP, 580.15 psig pressione"
        '
        LL(573) = "SPECIFICHE TECNICHE"
        LL(574) = "Va alla pagina delle specifiche tecniche"
        '
        LL(580) = "Portata d'aria"
        LL(581) = "Perdite di carico"
        '
        LL(582) = "La temperatura minima dell'ambiance non può essere superiore all'ambiente normale."
        ' The trailing spaces are part of the value that the existing length note counts. Trimming
        ' them would shorten the stored string.
        LL(583) = " Temperatura ambiente minima                      "   '54 characters - Minimum temperature
        '
        LL(585) = " Chillers non standard "
        LL(586) = " Please, insert the password "
        LL(587) = " Bad Password "
        LL(588) = " Password is not correct "
        '
        LL(601) = "La massima temperatura di ingresso per gli LCD è"
        LL(602) = "La massima pressione di esercizio per gli essiccatori PoleStar è"
        LL(603) = "La massima temperatura di ingresso per gli essiccatori PoleStar è"
        LL(604) = "La massima pressione di esercizio per gli essiccatori Starlette è"
        LL(605) = "La massima temperatura di ingresso per gli essiccatori Starlette è"
        LL(606) = "La massima pressione di esercizio per gli essiccatori Polair è"
        LL(607) = "La massima temperatura di ingresso per gli essiccatori Polair è"
        '
        LL(610) = "(2): dato misurato in campo libero, 10 m dalla macchina, 1 m dal suolo"
        LL(611) = "Modelli a 50Hz"
        ' "87 psi a" is the psi form of Stam(171) "6 bar a", since 6 × 14.5038 ≈ 87.02.
        LL(612) = "MASSIMA PRESSIONE DI ESERCIZIO = 87 psi a"
        LL(613) = "(1) : a 68°F temp. ingresso acqua,  59°F temp. uscita acqua,  77°F temp. ambiente,              pompa std"
        ' Both figures convert: 16 barg ≈ 232 psig and 50 barg × 14.5038 ≈ 725.19 psig, matching
        ' LL(615). Stam(173) and Stam(174) carry the same pair as short values.
        LL(614) = "MASSIMA PRESSIONE DI ESERCIZIO = 16 / 50 barg"
        LL(615) = "MASSIMA PRESSIONE DI ESERCIZIO = 232 / 725 psig"
        LL(616) = "Modelli a 60Hz"
        LL(617) = "MASSIMA PRESSIONE DI ESERCIZIO = 232 psig"
        LL(618) = "PROTEZIONE ELETTRICA : IP20"
        LL(619) = "PROTEZIONE ELETTRICA : "
        LL(620) = "MASSIMA PRESSIONE DI ESERCIZIO = 145 psig"
        ' LL(623), LL(621) and LL(624) are written out of numeric order. LL(622) is not assigned
        ' at all, so it keeps its previous value.
        LL(623) = "Vai alla pagina delle specifiche tecniche degli ICE 003/010"
        LL(621) = "Vai alla pagina delle specifiche tecniche degli ICE 015/057"
        LL(624) = "Vai alla pagina delle specifiche tecniche degli ICE 076/360"
        '
        LL(625) = "Per l'utilizzo di questo gas, contattare il fornitore."
        LL(626) = "Selezione non effettuabile automaticamente a questa portata. "
        ' This second line reads the value just stored and appends to it with +. So LL(626) ends
        ' up as both sentences, joined by the trailing space of the first. If the two lines were
        ' swapped, the first assignment would overwrite the appended text and leave only the
        ' opening sentence.
        LL(626) = LL(626) + "Si prega di contattare l'Uff. Tecnico Seldelio Lanrotec. "
        '
        LL(631) = "Specifiche tecniche degli essiccatori Starlette"
        LL(632) = "Specifiche tecniche degli essiccatori Polair"
        LL(633) = "Specifiche tecniche degli essiccatori PoleStar"
        LL(634) = "Specifiche tecniche degli essiccatori Quasar"
        LL(635) = "Specifiche tecniche degli essiccatori LCD"
        LL(636) = "Specifiche tecniche degli essiccatori PHP"
        LL(637) = "DESCRIZIONE MODELLI"
        '
        LL(640) = "ATTENZIONE:"
        LL(641) = "Con una temperatura dell'aria di raffreddamento al condensatore"
        ' The Celsius and Fahrenheit figures agree: 48 × 9/5 + 32 = 118.4°F. The warning is split
        ' across LL(640) to LL(645), one line per entry, ending with the question in LL(645).
        LL(642) = "(temperatura ambiente) superiore a 48°C (118.4°F)"
        LL(643) = "la selezione automatica potrebbe risultare inaffidabile."
        LL(644) = "In queste condizioni è consigliabile operare con la selezione manuale."
        LL(645) = "Continuare comunque?"
        ' Save ...
        LL(774) = "DATI"
        '
        LL(775) = "La massima pressione di esercizio per i Quasar è"
        LL(777) = "La massima pressione di esercizio per gli essiccatori MDH/MGH è"
        LL(778) = "Ritorno all'inizio"
        LL(779) = "Provare con la gamma Polair o rivolgersi a Seldelio lanrotec."
        '
        '
        LL(780) = " di gas secco"
        LL(781) = "Attacchi"
        LL(782) = "SCAMBIATORE"
        LL(783) = " - Parte 3"
        '
        LL(798) = "(1): in condizioni CAGI (37.8°C T ingresso - 37.8°C T ambiente - 3.3°C PDP - 6.9 barg pressione)"
        LL(799) = "(1): in condizioni CAGI (100°F T ingresso - 100°F T ambiente - 38°F PDP - 100 psig pressione)"
        LL(800) = "ARIA"
        LL(801) = "ACQUA"
        LL(804) = "Elicoidali Rame"
        LL(805) = "Elicoidali Inox"
        LL(806) = "Scarto Potenza %"
        ' LL(807) and LL(808) are stored separately, but they are worded to be read one after the
        ' other.
        LL(807) = "Troppi loop: impossibile convergere"
        LL(808) = "Provare ad introdurre valori di primo tentativo diversi"
        LL(809) = "La temperatura di uscita dell'acqua deve essere inferiore a quella di ingresso."
        LL(810) = "Rivedere gli input per questo modello o contattare il fornitore."
        LL(811) = "Errore di immissione dati"
        LL(812) = "Tipo di pompa"
        LL(813) = "Portata acqua"
        LL(814) = "La portata d'acqua è troppo alta. Usare un valore minore o contattare Seldelio lanrotec."
        LL(815) = "1 Circuito - Tubo in tubo"
        LL(816) = "1 Circuito"
        LL(817) = "2 Circuiti"
        LL(818) = "PROTEZIONE ELETTRICA : IP33"
        LL(819) = "Livello di pressione acustica (dB(A))"
        LL(820) = "N° Compressori / Circuiti"
        LL(821) = "Capacità serbatoio (lt)"
        LL(822) = "Potenza assorbita - 1 Vent. (kW)"
        LL(823) = "F.L.A. - 1 Vent. (Amp.)"
        LL(824) = "N° di ventilatori"
        LL(825) = "Potenza assorbita - Totale (kW)"
        LL(826) = "F.L.A. - Totale (Amp.)"
        LL(827) = "Livello di pressione acustica"
        LL(828) = "Capacità serbatoio"
        LL(829) = "Potenza assorbita - 1 Vent."
        LL(830) = "F.L.A. - 1 Vent."
        LL(831) = "Potenza assorbita - Totale"
        LL(832) = "F.L.A. - Totale"
        '
        LL(833) = "(1): a 20°C temp. ingresso acqua, 15°C temp. uscita acqua, 25°C temp. ambiente - pompa std"
        LL(834) = "(1): a 68°F temp. ingresso acqua, 59°F temp. uscita acqua, 77°F temp. ambiente - pompa std"
        LL(835) = "Con questa temperatura di uscita dell'acqua c'è pericolo di congelamento."
        LL(836) = "Provare ad aumentare la percentuale di glicole o contattare il fornitore."
        LL(837) = "Limiti di congelamento"
        '
        LL(838) = "* a 20°C temp. ingresso acqua, 15°C temp. uscita acqua              , 25°C temp. ambiente"
        LL(839) = "* a 68°F temp. ingresso acqua, 59°F temp. uscita acqua              , 77°F temp. ambiente"
        LL(840) = " 2) : a 20°C temp. ingresso acqua, 15°C temp. uscita acqua, 25°C temp. ambiente"
        LL(841) = " 2) : a 68°F temp. ingresso acqua, 59°F temp. uscita acqua, 77°F temp. ambiente"
        LL(842) = "La massima differenza tra ingresso e uscita acqua è"
        LL(843) = " 1) : dato misurato in campo libero, 10 m dalla macchina, 1 m dal suolo"
        LL(844) = " 3) : comprensivo di carica refrigerante e pallet"
        LL(845) = "N° Compressori" 'taglio modello word
        LL(846) = "N° Circuiti"
        'errore word
        LL(847) = "Un errore inaspettato ha impedito la corretta"
        LL(848) = "esecuzione del programma."
        LL(849) = "Assicurarsi che sia installato Microsoft Word versione 2000."
        LL(850) = "In caso sia installata una versione di Word differente, è"
        LL(851) = "comunque possibile generare moduli offerta deselezionando"
        ' Inside a Visual Basic string literal, "" stands for one quote character. LL(852)
        ' therefore stores la voce "Tabella prestazioni chillers". with single quotes around the
        ' name.
        LL(852) = "la voce ""Tabella prestazioni chillers""."
        LL(853) = "ERRORE GENERAZIONE DOCUMENTO"
        '
        LL(854) = "Temp. di condensazione"
        LL(855) = "Temp. acqua di raffr. al cond."
        LL(856) = "Perdite di carico acqua al cond."
        LL(857) = "Portata aria ventilatore centrifugo"
        LL(858) = "La prevalenza non può essere inferiore a"
        LL(859) = "La prevalenza non può essere superiore a"
        LL(860) = "Prevalenza ventilatore centrifugo"
        LL(861) = "Prevalenza vent. centr. (Pascal)"
        LL(862) = "CONDENSATORE AD ARIA (centrifugo)"
        LL(863) = "Tipo di ventilatore"
        LL(864) = "CONDENSATORE AD ARIA (assiale)"
        LL(865) = "Circuito idraulico"
        LL(866) = "Max press. del circuito idraulico"
        LL(870) = "ENTRA"
        '
        LL(871) = "Perdite di carico lato gas troppo elevate"
        ' LL(872) to LL(875) are full sentences. In LL(872) and LL(875) the "!" is followed
        ' directly by the next word, so the text is stored exactly as typed.
        LL(872) = "Pressione di esercizio minore della pressione atmosferica!Controllare le caratteristiche tecniche della soffiante o contattare Seldelio Lanrotec"
        LL(873) = "Perdite di carico lato acqua inferiori a 5 kPa.Utilizzare una portata maggiore, selezionare un modello di taglia inferiore o contattare Seldelio Lanrotec"
        LL(874) = "La portata d'acqua selezionata è troppo elevata! Selezionare una portata d'acqua inferiore o contattare Seldelio Lanrotec."
        LL(875) = "Velocità del gas nel separatore demister troppo elevata!Selezionare uno scambiatore di calore di taglia maggiore"
        '
        LL(876) = "Attenzione, la pompa sta lavorando al limite della sua portata. Verificarne le condizioni di lavoro."
        LL(877) = "Attenzione, la selezione verrà fatta con una pompa P30."
        '
        Stam(1) = " DATA    "
        Stam(2) = " RIFERIMENTO: "
        Stam(3) = " CLIENTE:  "
        Stam(4) = " MODELLO CHILLER                     "
        Stam(5) = " PRESTAZIONI "
        Stam(6) = " MASSIMA PORTATA DI ARIA                                   "
        Stam(7) = " PRESSIONE DI ESERCIZIO                                    "
        Stam(8) = " TEMPERATURA ACQUA IN INGRESSO                             "
        Stam(9) = " TEMPERATURA ARIA IN INGRESSO ALL'EVAPORATORE              "
        Stam(10) = " TEMPERATURA ARIA IN USCITA DALL'EVAPORATORE              "
        Stam(11) = " TEMPERATURA ARIA IN USCITA DALL'ESSICCATORE              "
        Stam(12) = " PERDITE DI CARICO LATO ARIA                              "
        Stam(13) = " FLUIDO DI RAFFREDDAMENTO AL CONDENSATORE                 "
        Stam(14) = " FLUIDO DI RAFFREDDAMENTO                                 "
        ' Stam(15) and Stam(22) hold the same text, as do Stam(17) and Stam(24), Stam(19) and
        ' Stam(26), and Stam(27) and Stam(30). Each pair consists of independent entries.
        Stam(15) = " TEMPERATURA ACQUA IN INGRESSO AL CONDENSATORE            "
        Stam(16) = " PORTATA ACQUA AL CONDENSATORE                            "
        Stam(17) = " COEFFICIENTE DI SPORCAMENTO AL CONDENSATORE              "
        Stam(18) = " PERDITE DI CARICO LATO ACQUA AL CONDENSATORE             "
        Stam(19) = " TEMPERATURA DI CONDENSAZIONE                             "
        Stam(20) = " TEMPERATURA ARIA DI RAFFR. AL CONDENSATORE               "
        Stam(21) = " TEMPERATURA AMBIENTE                                     "
        Stam(22) = " TEMPERATURA ACQUA IN INGRESSO AL CONDENSATORE            "
        Stam(23) = " PORTATA ACQUA EFFETTIVA                                  "
        Stam(24) = " COEFFICIENTE DI SPORCAMENTO AL CONDENSATORE              "
        Stam(25) = " PERDITE DI CARICO LATO ACQUA                             "
        Stam(26) = " TEMPERATURA DI CONDENSAZIONE                             "
        Stam(27) = " PERCENTUALE DI GLICOLE (in peso)                         "
        Stam(28) = " PRESSIONE ARIA IN ASPIRAZIONE                            "
        Stam(29) = " TEMPERATURA ACQUA IN USCITA                              "
        Stam(30) = " PERCENTUALE DI GLICOLE (in peso)                         "
        Stam(31) = " POTENZA ASSORBITA DAL COMPRESSORE                        "
        Stam(32) = " CALORE SCAMBIATO NELL'ARIA / ARIA                        "
        Stam(33) = " CALORE SCAMBIATO NELL'EVAPORATORE                        "
        Stam(34) = " CONTENUTO DI UMIDITA' IN ASPIRAZIONE                     "
        Stam(35) = " POTENZA FRIGORIFERA RICHIESTA                            "
        Stam(36) = " PORTATA ACQUA RICHIESTA                                  "
        Stam(37) = " CONDENSA                                                 "
        Stam(38) = " REFRIGERANTE"
        Stam(39) = "CARATTERISTICHE MODELLO"
        Stam(40) = " ALIMENTAZIONE ELETTRICA                                  "
        Stam(41) = " ATTACCHI ARIA                                            "
        Stam(42) = " ATTACCHI ACQUA (IN/OUT)                                  "
        Stam(43) = " PESO  "
        Stam(44) = " ALTEZZA                                             "
        Stam(45) = " LARGHEZZA                                           "
        Stam(46) = " PROFONDITA'                                         "

        Stam(47) = "  MODELLO REFRIGERANTE AD ARIA                     "
        ' Stam(48) begins with a space and a slash, so placed after a model label it reads "... /
        ' 1 PASSO". Scrt(5) holds the identical text.
        Stam(48) = " / 1 PASSO"
        'Dati
        Stam(49) = " DATI "
        Stam(50) = " GAS                                        "
        Stam(51) = " TEMPERATURA INGRESSO GAS                             "
        Stam(52) = " PORTATA GAS                                                   "
        Stam(53) = " PRESSIONE DI ESERCIZIO                                               "
        Stam(54) = " PRESSIONE GAS IN ASPIRAZIONE            "
        Stam(55) = " TEMPERATURA GAS IN ASPIRAZIONE                "
        Stam(56) = " UMIDITA' RELATIVA GAS IN ASPIRAZIONE                              "
        Stam(57) = " TEMPERATURA AMBIENTE                         "
        'Prestazioni
        Stam(58) = " PRESTAZIONI "
        '
        Stam(59) = " TEMPERATURA USCITA GAS               "
        Stam(60) = " TEMPERATURA USCITA ARIA DI RAFFREDDAMENTO                        "
        Stam(61) = " PORTATA ARIA DI REFFREDDAMENTO                             "
        Stam(62) = " PERDITE DI CARICO LATO GAS (Scambiatore)                          "
        Stam(63) = " PERDITE DI CARICO LATO GAS (Separatore)              "
        Stam(64) = " PERDITE DI CARICO LATO GAS (Totali)                          "
        Stam(65) = " COEFFICIENTE DI SPORCAMENTO                   "
        Stam(66) = " CALORE SCAMBIATO                 "
        Stam(67) = " CONDENSA                 "
        Stam(68) = " CONTENUTO DI UMIDITA' ALL'INGRESSO DELLO SCAMBIATORE                "
        Stam(69) = " CONTENUTO DI UMIDITA' ALL'USCITA DELLO SCAMBIATORE                "
        ' Stam(70), Stam(71) and Stam(72) reappear word for word as Stam(107), Stam(108) and
        ' Stam(109), so a change to one set does not reach the other.
        Stam(70) = " (COEFF. publicE DI SCAMBIO)*(SUPERFICIE DI SCAMBIO)                        "
        Stam(71) = " COEFFICIENTE publicE DI SCAMBIO TERMICO                "
        Stam(72) = " (riferito alla superficie del tubo liscio)                "
        Stam(73) = " COEFFICIENTE DI SCAMBIO TERMICO LATO GAS             "
        Stam(74) = " COEFFICIENTE DI SCAMBIO LATO ARIA DI RAFFREDDAMENTO                     "
        'Prestazioni
        Stam(75) = " TEMPERATURA ACQUA IN USCITA DAL CONDENSATORE         "
        '
        Stam(80) = " MODELLO REFRIGERANTE AD ACQUA                     "
        Stam(81) = " TIPO DI TUBO"
        Stam(82) = " LUNGHEZZA TUBI"
        Stam(83) = " MODELLO SEPARATORE"
        'Dati
        Stam(84) = " DATI "
        Stam(85) = " GAS                                        "
        Stam(86) = " TEMPERATURA INGRESSO GAS                             "
        Stam(87) = " PORTATA GAS                                                        "
        Stam(88) = " PRESSIONE DI ESERCIZIO                                                "
        Stam(89) = " PRESSIONE GAS IN ASPIRAZIONE            "
        Stam(90) = " TEMPERATURA GAS IN ASPIRAZIONE                "
        Stam(91) = " UMIDITA' RELATIVA GAS IN ASPIRAZIONE                              "
        Stam(92) = " TEMPERATURA ACQUA DI RAFFREDDAMENTO             "
        'Prestazioni
        Stam(93) = " PRESTAZIONI "
        '
        Stam(94) = " TEMPERATURA USCITA GAS               "
        Stam(95) = " TEMPERATURA USCITA ACQUA DI RAFFREDDAMENTO       "
        Stam(96) = " PORTATA ACQUA DI RAFFREDDAMENTO                   "
        Stam(97) = " PERCENTUALE DI GLICOLE (in peso)         "
        Stam(98) = " PERDITE DI CARICO LATO GAS (Scambiatore)                          "
        Stam(99) = " PERDITE DI CARICO LATO GAS (Separatore)              "
        Stam(100) = " PERDITE DI CARICO LATO GAS (Totali)                          "
        Stam(101) = " PERDITE DI CARICO LATO ACQUA                          "
        Stam(102) = " COEFFICIENTE DI SPORCAMENTO                       "
        Stam(103) = " CALORE SCAMBIATO                 "
        Stam(104) = " CONDENSA                 "
        Stam(105) = " CONTENUTO DI UMIDITA' IN INGRESSO ALLO SCAMBIATORE               "
        Stam(106) = " CONTENUTO DI UMIDITA' IN USCITA DALLO SCAMBIATORE                "
        Stam(107) = " (COEFF. publicE DI SCAMBIO)*(SUPERFICIE DI SCAMBIO)                        "
        Stam(108) = " COEFFICIENTE publicE DI SCAMBIO TERMICO                "
        Stam(109) = " (riferito alla superficie del tubo liscio)                "
        Stam(110) = " COEFFICIENTE DI SCAMBIO TERMICO LATO GAS                "
        Stam(111) = " COEFFICIENTE DI SCAMBIO TERMICO LATO ACQUA                     "
        Stam(112) = "Contenuto di umidità in ingresso allo scambiatore               "
        '
        Stam(113) = "NOTE: PRESSIONE DI ESERCIZIO INFERIORE ALLA PRESSIONE ATMOSFERICA "
        '
        Stam(120) = "POLAIR SPECIFICHE TECNICHE"
        Stam(121) = "MODELLO "
        Stam(122) = "Alimentazione elettrica "
        Stam(123) = "Potenza assorbita (1)"
        Stam(124) = "MASSIMA POTENZA ASSORBITA ALLE ESTERME CONDIZIONI DI LAVORO"
        Stam(125) = "Potenza installata"
        Stam(126) = "SPECIFICHE DEL CONDENSATORE AD ARIA E DEL MOTORE ASSIALE"
        Stam(127) = "Portata aria"
        Stam(128) = "Potenza assorbita"
        Stam(129) = "R.P.M. nominale"
        Stam(130) = "DIMENSIONI E PESI DEI CHILLERS"
        Stam(131) = "Profondità "
        Stam(132) = "Larghezza  "
        Stam(133) = "Altezza"
        Stam(134) = "Peso"
        Stam(135) = "ATTACCHI ARIA COMPRESSA"
        Stam(136) = "Attacchi aria"
        Stam(137) = "PROTEZIONE ELETTRICA"
        Stam(138) = "MASSIMA PRESSIONE DI ESERCIZIO"
        Stam(139) = "FLUIDO REFRIGERANTE"

        Stam(140) = "(1): a 35°C temperatura di ingresso; 25°C temperatura ambiente; 3°C dew point; 7 barg pressione"
        Stam(141) = "(2): alle estreme condizioni di lavoro"

        Stam(142) = "DRYSTAR SPECIFICHE TECNICHE"
        Stam(143) = "Altezza (per la versione ad aria)"
        Stam(144) = "Altezza (per la versione ad acqua)"
        Stam(145) = "ATTACCHI ACQUA E ALTRE SPECIFICHE"
        Stam(146) = "Attacchi acqua"
        '
        Stam(147) = "LED SPECIFICHE TECNICHE"
        Stam(148) = "(1): a 35°C temp. ingresso; 25°C temperatura acqua; 3°C dew point; 7 barg pressione; 40°C temp. cond."
        Stam(149) = "(2): alle estreme condizioni di lavoro (Tevap = 10°C; Tcond = 60°C)"
        '
        Stam(150) = "LCD SPECIFICHE TECNICHE"
        Stam(151) = "Ausiliario"
        '
        Stam(152) = "ESSICCATORI EMU: SPECIFICHE DEI RADIATORI E DEL GRUPPO POMPE"
        Stam(153) = "Modello radiatore"
        Stam(154) = "Potenza assorbita dalla pompa"
        Stam(155) = "Portata acqua-glicole"
        Stam(156) = "PoleStar SPECIFICHE TECNICHE - PARTE 1"
        Stam(157) = "NOTA: Valori soggetti ad aggiornamento"
        Stam(158) = "PoleStar SPECIFICHE TECNICHE - PARTE 2"
        Stam(159) = "PoleStar SPECIFICHE TECNICHE - PARTE 3"
        Stam(160) = " POTENZA FRIGORIFERA EFFETTIVA    "
        'specifiche polestar 60HZ
        Stam(161) = "PoleStar /60 Hz (UL Conformity) Specifiche Tecniche - Parte 1"
        Stam(162) = "PoleStar /60 Hz (UL Conformity) Specifiche Tecniche - Parte 2"
        Stam(163) = "PoleStar /60 Hz (UL Conformity) Specifiche Tecniche - Parte 3"
        '
        Stam(171) = "6 bar a"
        Stam(172) = "87 psi a"
        '
        Stam(173) = "16 / 50 barg"
        Stam(174) = "232 / 725 psig"
        '
        Stam(175) = "16 barg"
        Stam(176) = "232 psig"
        Stam(177) = "10 barg"
        Stam(178) = "145 psig"
        Stam(181) = "Informazioni Generali"
        Stam(182) = " PORTATA DI ARIA                                   "
        Stam(183) = " PERDITE DI CARICO                                        "
        ' Stam(184) ends with "DI " and Stam(185) is just "SONO ", so neither is a full sentence
        ' on its own. Scrt(184) and Scrt(185) store the same two fragments separately.
        Stam(184) = " *: LE PERDITE DI CARICO LATO ARIA ALLA PORTATA DI "
        Stam(185) = "SONO "
        Stam(186) = " * PERDITE DI CARICO LATO ARIA                             "
        Stam(187) = " N° Compressori / Circuiti"
        Stam(188) = " Livello di pressione acustica"
        Stam(189) = " Numero di compressori"
        Stam(190) = " Circuiti"
        Stam(191) = " CONDIZIONI OPERATIVE "
        Stam(192) = " DATI DI RIFERIMENTO "
        Stam(193) = " Attacchi Acqua (IN/OUT)                                  "
        Stam(194) = "Capacità serbatoio"
        'new lines added 17/04/2013
        Stam(195) = "(1) a 20°C temp. ingresso acqua, 15°C temp. uscita acqua, 25°C temp. ambiente"
        Stam(196) = "(1) a 68°F temp. ingresso acqua, 59°F temp. uscita acqua, 77°F temp. ambiente"
        Stam(197) = "** comprensivo di carica refrigerante e pallet"
        Stam(198) = " Temperatura ambiente minima"


        ' These are the only numeric assignments in the routine. Entry 1 becomes 1000 and entries
        ' 2 and 3 become 0 on every call, so any earlier values there are overwritten.
        sp_lang(1) = 1000
        sp_lang(2) = 0
        sp_lang(3) = 0
        ' NT_USED is set to a single hyphen each time the routine runs, so it is never left empty
        ' after this call.
        NT_USED = "-"

        ' Codice aggiornato 20/04/2006
        Scrt(1) = "DATA         "
        Scrt(2) = "CLIENTE:     "
        Scrt(3) = "RIFERIMENTO: "
        Scrt(4) = " MODELLO REFRIGERANTE AD ARIA             "
        Scrt(5) = " / 1 PASSO"
        'Dati
        Scrt(6) = " DATI "
        Scrt(7) = " GAS                                      "
        Scrt(8) = " Temperatura ingresso gas                 "
        Scrt(9) = " Portata gas                              "
        Scrt(10) = " Pressione di esercizio                   "
        Scrt(11) = " Pressione del gas in aspirazione         "
        Scrt(12) = " Temperatura del gas in aspirazione       "
        Scrt(13) = " Umidità relativa del gas in aspirazione  "
        Scrt(14) = " Temperatura ambiente                     "
        'Prestazioni
        Scrt(15) = " PRESTAZIONI "
        Scrt(16) = " Temperatura uscita gas                   "
        Scrt(17) = " Temperatura uscita aria di raffreddamento"
        Scrt(18) = " Portata aria di raffreddamento           "
        Scrt(19) = " Perdite di carico lato gas (Scambiatore) "
        Scrt(20) = " Perdite di carico lato gas (Separatore)  "
        Scrt(21) = " Perdite di carico lato gas (Totali)      "
        Scrt(22) = " Coefficiente di sporcamento              "
        Scrt(23) = " Calore scambiato                         "
        Scrt(24) = " Condensa                                 "
        Scrt(25) = " Contenuto di umidità in ingresso allo scambiatore"
        Scrt(26) = " Contenuto di umidità in uscita dallo scambiatore "
        ' Scrt(27) to Scrt(30) are padded far beyond their words, to roughly the same width.
        ' Scrt(117) to Scrt(120) do the same with two leading spaces, so shortening one line
        ' changes its width against the others.
        Scrt(27) = " (Coeff. publice di scambio)*(superficie di scambio)                                                   "
        Scrt(28) = " Coefficiente publice di scambio (riferito alla superficie del tubo liscio)                            "
        Scrt(29) = " Coeffifiente di scambio termico lato gas (riferito alla superficie del tubo liscio)                   "
        Scrt(30) = " Coefficiente di scambio termico lato aria di raffreddamento (riferito alla superficie del tubo liscio)"
        Scrt(31) = " NOTE: "
        Scrt(32) = " di gas secco"
        ' Scrt(33) holds nothing but spaces, as does Scrt(121). That makes them a blank of fixed
        ' width rather than an empty string.
        Scrt(33) = "                                          "
        Scrt(34) = " NOTE: Pressione di esercizio inferiore alla pressione atmosferica  "
        '
        Scrt(39) = " Temperatura acqua in uscita dal condensatore      "
        '
        'Refrigeranti ad acqua
        Scrt(40) = " MODELLO CHILLER                           "
        Scrt(41) = " PRESTAZIONI "
        Scrt(42) = " Massima portata aria                              "
        Scrt(43) = " Pressione di esercizio                            "
        Scrt(44) = " Temperatura acqua in ingresso                     "
        Scrt(45) = " Temperatura di congelamento                       "
        Scrt(46) = " Temperatura aria in uscita dall'evaporatore       "
        Scrt(47) = " Temperatura aria in uscita dall'essiccatore       "
        Scrt(48) = " Perdite di carico lato aria                       "
        Scrt(49) = " Fluido di raffreddamento al condensatore          "
        Scrt(50) = " Fluido di raffreddamento al condensatore          "
        Scrt(51) = " Temperatura ambiente                              "
        Scrt(52) = " Portata d'acqua effettiva                         "
        Scrt(53) = " Coefficiente di sporcamento al condensatore       "
        Scrt(54) = " Perdite di carico acqua al condensatore           "
        ' Scrt(55), Scrt(58) and Scrt(60) are written before Scrt(56), Scrt(57), Scrt(59) and
        ' Scrt(61). No index is written twice, so this order has no effect on the result.
        Scrt(55) = " Numero di compressori"
        Scrt(58) = " Circuiti"
        Scrt(60) = " Livello di pressione acustica"
        'Pagina 2 refrigeranti ad acqua
        Scrt(56) = " Temperatura acqua in ingresso dal condensatore"
        Scrt(57) = " Temperatura aria di raffreddamento                "
        Scrt(59) = " Portata acqua al condensatore                     "
        Scrt(61) = " Perdite di carico lato acqua                      "
        Scrt(62) = " Temperatura di condensazione                      "
        Scrt(63) = " Percentuale di glicole (in peso)                  "
        Scrt(64) = " Pressione aria in aspirazione                     "
        Scrt(65) = " Temperatura acqua in uscita                       "
        Scrt(66) = " Percentuale di glicole (in peso)                  "
        Scrt(67) = " Potenza assorbita dal compressore                 "
        Scrt(68) = " Calore scambiato nell'aria/aria                   "
        Scrt(69) = " Calore scambiato nell'evaporatore                 "
        Scrt(70) = " Contenuto di umidità in aspirazione               "
        Scrt(71) = " Potenza frigorifera richiesta                     "
        Scrt(72) = " Portata acqua richiesta                           "
        Scrt(73) = " Condensa                                          "
        Scrt(74) = " Refrigerante                                      "
        Scrt(75) = " CARATTERISTICHE DIMENSIONALI  "
        Scrt(76) = " Alimentazione elettrica                           "
        Scrt(77) = "  Attacchi Aria                "
        Scrt(78) = "  Attacchi Acqua (IN/OUT)      "
        ' The "(3)" inside Scrt(79) is part of the label text. Scrt(77) to Scrt(82) start with two
        ' spaces rather than one, unlike the Scrt(40) to Scrt(76) block above.
        Scrt(79) = "  Peso (Kg) (3)                "
        Scrt(80) = "  Altezza (mm)                 "
        Scrt(81) = "  Lunghezza (mm)               "
        Scrt(82) = "  Larghezza (mm)               "
        Scrt(83) = " Potenza frigorifera effettiva                     "
        'Len >= 46
        'Refrigeranti ad acqua
        Scrt(90) = " MODELLO REFRIGERANTE AD ACQUA               "
        Scrt(91) = "  Tipo di tubi                               "
        Scrt(92) = "  Lunghezza tubi                             "
        Scrt(93) = "  Modello separatore                         "
        'Dati
        Scrt(94) = " DATI "
        Scrt(95) = "  Gas:                                       "
        Scrt(96) = "  Temperatura ingresso gas:                  "
        Scrt(97) = "  Portata gas:                               "
        Scrt(98) = "  Pressione di esercizio:                    "
        Scrt(99) = "  Pressione del gas in aspirazione:          "
        Scrt(100) = "  Temperatura del gas in aspirazione:        "
        Scrt(101) = "  Umidità relativa del gas in aspirazione:   "
        Scrt(102) = "  Temperatura acqua di raffreddamento:       "
        'Prestazioni
        Scrt(103) = " PRESTAZIONI "
        Scrt(104) = "  Temperatura uscita gas:                    "
        Scrt(105) = "  Temperatura uscita acqua di raffreddamento:"
        Scrt(106) = "  Portata acqua di raffreddamento:           "
        Scrt(107) = "  Percentuale glicole (in peso):             "
        Scrt(108) = "  Perdite di carico lato gas (Scambiatore):  "
        Scrt(109) = "  Perdite di carico lato gas (Separatore):   "
        Scrt(110) = "  Perdite di carico lato gas (Totali):       "
        Scrt(111) = "  Perdite di carico lato acqua:              "
        Scrt(112) = "  Coefficiente di sporcamento:               "
        Scrt(113) = "  Calore scambiato:                          "
        ' Scrt(114), Scrt(115) and Scrt(116) are padded wider than Scrt(104) to Scrt(113), so the
        ' colon does not sit at the same offset across the whole block.
        Scrt(114) = "  Condensa:                                         "
        Scrt(115) = "  Contenuto di umidità in ingresso allo scambiatore:"
        Scrt(116) = "  Contenuto di umidità in uscita dallo scambiatore: "
        Scrt(117) = "  (Coeff. publice di scambio)*(superficie di scambio)                                                    "
        Scrt(118) = "  Coefficiente publice di scambio (riferito alla superficie del tubo liscio)                             "
        Scrt(119) = "  Coefficiente di scambio termico lato gas (riferito alla superficie del tubo liscio)                    "
        Scrt(120) = "  Coefficiente di scambio termico lato acqua di raffreddamento (riferito alla superficie del tubo liscio)"
        Scrt(121) = "                                             "
        '
        Scrt(122) = " Portata aria                                      "
        Scrt(123) = " Perdite di carico                                 "

        ' Scrt(183) to Scrt(187) parallel Stam(186), Stam(184), Stam(185), Stam(191) and Stam(39).
        ' Scrt(184), Scrt(185), Scrt(186) and Scrt(187) match their Stam counterparts exactly,
        ' while Scrt(183) uses mixed case. Each is a separate entry that must be edited on its
        ' own.
        Scrt(183) = " * Perdite di carico lato aria                       "
        Scrt(184) = " *: LE PERDITE DI CARICO LATO ARIA ALLA PORTATA DI "
        Scrt(185) = "SONO "
        Scrt(186) = " CONDIZIONI OPERATIVE "
        Scrt(187) = "CARATTERISTICHE MODELLO"
    End Sub
End Module
