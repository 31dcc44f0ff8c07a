Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the photo in PictureBox14 is tapped. It fills TextBox1, which covers the photo,
    ''' with the information on the plant chosen in ComboBox1 and shows it. The back button
    ''' PictureBox12 hides it again.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click

        ' Each label must be spelled exactly like its ComboBox1 entry. There is no Case Else, so an
        ' item with no Case, or no selection, leaves TextBox1 as it was. Layout: scientific name,
        ' parts used, properties and uses, split by CrLf as in the recipes of ComboBox2.
        Select Case ComboBox1.SelectedItem

            ' Select Case reads ComboBox1.SelectedItem once and tries the labels from the top. The
            ' first equal label runs and the rest are skipped. Every label here is a single
            ' distinct literal with no range, Is or list form, so the order of the Cases never
            ' changes which branch runs.
            Case "Abete"
                ' Every entry has the same shape: the name line, an empty line, the parts line, an
                ' empty line, then two adjoining lines. Five CrLf pairs make six lines, so in a
                ' multiline box TextBox1.Lines(0) is the name, Lines(2) the parts, Lines(4) the
                ' properties and Lines(5) the uses.
                TextBox1.Text = "Nome scientifico: Abies alba" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: gemme, aghi, resina." & ControlChars.CrLf & ControlChars.CrLf & _
                "Balsamico, espettorante e antisettico delle vie respiratorie." & ControlChars.CrLf & _
                "Tosse, raffreddore e bronchite, in sciroppo, infuso o suffumigi."
                ' Visible is set inside each Case rather than once after End Select. If it were
                ' moved below, an item with no Case would show TextBox1 still holding the previous
                ' plant's text. Setting it when it is already True changes nothing.
                TextBox1.Visible = True

            ' Labels are compared as text. Under the default Option Compare Binary the comparison
            ' is case-sensitive, so an entry spelled "achillea" in ComboBox1 would match nothing
            ' and TextBox1 would stay as it was.
            Case "Achillea"
                ' The prefix "Nome scientifico: " is 18 characters long, so Lines(0).Substring(18)
                ' yields the Latin name alone, here "Achillea millefolium". Every entry keeps this
                ' prefix, so the same offset works for all of them.
                TextBox1.Text = "Nome scientifico: Achillea millefolium" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Digestiva, antispasmodica, antinfiammatoria, cicatrizzante ed emostatica." & ControlChars.CrLf & _
                "Cattiva digestione, dolori mestruali; in impacchi su piccole ferite."
                ' This line runs only after the Achillea text is already in place, so a tap with
                ' Achillea chosen always shows Achillea's text, whatever the box held before.
                TextBox1.Visible = True

            Case "Aglio"
                ' The parts line starts with "Parti usate: ", which is 13 characters, followed by
                ' a comma-separated list. Here the list is the single item "bulbo (spicchi).", and
                ' its parenthesis belongs to that item rather than forming a second part.
                TextBox1.Text = "Nome scientifico: Allium sativum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: bulbo (spicchi)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antibatterico, vermifugo, ipotensivo; aiuta a ridurre il colesterolo." & ControlChars.CrLf & _
                "Pressione alta, vermi intestinali, prevenzione delle infezioni."
                TextBox1.Visible = True

            Case "Agnocasto"
                ' The four sentences are joined with & and carried across physical lines by the
                ' space-underscore continuation. Dropping the & or the _ on any one of these lines
                ' breaks the whole statement, not just this plant.
                TextBox1.Text = "Nome scientifico: Vitex agnus-castus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Regola l'equilibrio ormonale femminile." & ControlChars.CrLf & _
                "Sindrome premestruale, ciclo irregolare, tensione al seno."
                TextBox1.Visible = True

            Case "Agrifoglio"
                ' The berry warning sits on Lines(5). Properties and uses are split by a single
                ' CrLf, with no empty line between them, so the warning reads as part of the same
                ' block as the properties.
                TextBox1.Text = "Nome scientifico: Ilex aquifolium" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Febbrifugo, diuretico, leggermente sudorifero." & ControlChars.CrLf & _
                "Usato nella tradizione per febbre e reumatismi. Le bacche sono velenose."
                TextBox1.Visible = True

            Case "Agrimonia"
                ' Lines(5) holds two uses split by a semicolon. The semicolon is plain text: the
                ' box breaks lines only at CrLf, so both uses stay on one line.
                TextBox1.Text = "Nome scientifico: Agrimonia eupatoria" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente, antinfiammatoria, leggermente coleretica." & ControlChars.CrLf & _
                "Diarrea; gargarismi per infiammazioni della gola e della bocca."
                ' Every matched branch ends by showing the box. If the box is already visible and
                ' the user picks another plant and taps again, only the text changes.
                TextBox1.Visible = True

            ' This label contains a space. A leading, trailing or doubled space in the ComboBox1
            ' entry would make the entry differ from the label and leave the box unchanged.
            Case "Alga bruna"
                ' "Ricca di iodio:" has a colon inside the sentence. Only the two prefixes "Nome
                ' scientifico: " and "Parti usate: " have fixed positions in the layout, so a
                ' colon elsewhere carries no meaning.
                TextBox1.Text = "Nome scientifico: Fucus vesiculosus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: tallo." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricca di iodio: stimola la tiroide e il metabolismo." & ControlChars.CrLf & _
                "Aiuto nelle diete dimagranti. Da evitare in caso di malattie della tiroide."
                TextBox1.Visible = True

            ' Altea sits before Alloro even though it sorts after it. Because no two labels
            ' overlap, the order of the Cases only matters to someone scanning for a plant.
            Case "Altea"
                TextBox1.Text = "Nome scientifico: Althaea officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, foglie, fiori." & ControlChars.CrLf & ControlChars.CrLf & _
                "Emolliente e lenitiva, ricca di mucillagini." & ControlChars.CrLf & _
                "Tosse secca, mal di gola, infiammazioni dello stomaco e dell'intestino."
                TextBox1.Visible = True

            Case "Alloro"
                ' The parts list is "foglie, bacche.". Splitting Lines(2).Substring(13) on ", "
                ' gives two items, "foglie" and "bacche.", with the closing full stop still
                ' attached to the last one.
                TextBox1.Text = "Nome scientifico: Laurus nobilis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, bacche." & ControlChars.CrLf & ControlChars.CrLf & _
                "Digestivo, carminativo, stimolante dell'appetito." & ControlChars.CrLf & _
                "Digestione lenta, gonfiore; l'olio delle bacche in frizioni per dolori reumatici."
                TextBox1.Visible = True

            Case "Ananas"
                ' The properties sentence opens with a substance name followed by a colon, a form
                ' several entries share. The colon is text only and does not start a new line.
                TextBox1.Text = "Nome scientifico: Ananas comosus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutto, gambo." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene bromelina: digestivo, antinfiammatorio, antiedemigeno." & ControlChars.CrLf & _
                "Digestione delle proteine, gonfiori e ritenzione idrica."
                TextBox1.Visible = True

            Case "Aneto"
                ' Aneto, Anice and Cardo Mariano all list "frutti (semi)." as their parts, so the
                ' parts line cannot tell which plant is shown. Only the name on Lines(0) is unique
                ' to the entry.
                TextBox1.Text = "Nome scientifico: Anethum graveolens" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti (semi)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Carminativo, digestivo, antispasmodico." & ControlChars.CrLf & _
                "Meteorismo, singhiozzo, nausea, coliche dei lattanti."
                TextBox1.Visible = True

            Case "Angelica"
                ' Lines(4) lists four properties separated by commas and ends with a full stop,
                ' the same punctuation pattern the parts line uses.
                TextBox1.Text = "Nome scientifico: Angelica archangelica" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Digestiva, carminativa, tonica, espettorante." & ControlChars.CrLf & _
                "Inappetenza, digestione difficile, gonfiore, tosse."
                TextBox1.Visible = True

            ' Anice's name line holds "Pimpinella anisum", while a separate Case is labelled
            ' "Pimpinella". The match uses the whole label, so choosing Pimpinella never runs this
            ' branch.
            Case "Anice"
                TextBox1.Text = "Nome scientifico: Pimpinella anisum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti (semi)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Carminativo, digestivo, espettorante, galattogogo." & ControlChars.CrLf & _
                "Aerofagia, meteorismo, tosse; favorisce la produzione di latte."
                TextBox1.Visible = True

            Case "Arancia"
                ' This name line lists two species joined by "e" and adds a parenthetical common
                ' name, so it is longer than most. Lines(0) still holds it whole, because only
                ' CrLf starts a new line.
                TextBox1.Text = "Nome scientifico: Citrus sinensis e Citrus aurantium (arancio amaro)" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutto, scorza, fiori, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Il frutto è ricco di vitamina C; fiori e foglie sono sedativi, la scorza è digestiva." & ControlChars.CrLf & _
                "Raffreddore, stanchezza; fiori e foglie per ansia e insonnia."
                TextBox1.Visible = True

            Case "Aristolochia"
                ' Here the last line is a warning, not a use. The layout has no separate slot for
                ' warnings, so they ride on Lines(5), as they do in several other entries.
                TextBox1.Text = "Nome scientifico: Aristolochia clematitis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, parte aerea." & ControlChars.CrLf & ControlChars.CrLf & _
                "Un tempo usata per le ferite e per regolare il ciclo." & ControlChars.CrLf & _
                "Oggi vietata: gli acidi aristolochici danneggiano i reni e sono cancerogeni."
                TextBox1.Visible = True

            ' Adding a plant takes both a ComboBox1 item and a Case with exactly the same
            ' spelling. An item without a Case shows nothing when the photo is tapped, and a Case
            ' without an item can never run.
            Case "Arnica"
                TextBox1.Text = "Nome scientifico: Arnica montana" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fiori." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antinfiammatoria, antiecchimotica, analgesica." & ControlChars.CrLf & _
                "Solo per uso esterno: contusioni, ematomi, distorsioni, dolori muscolari. Tossica se ingerita."
                ' Arnica's safety note is on the same line as its uses, so this branch shows it
                ' together with the uses.
                TextBox1.Visible = True

            Case "Arpagofito"
                ' The parenthesis "(artiglio del diavolo)" is part of the name line, so
                ' Lines(0).Substring(18) returns "Harpagophytum procumbens (artiglio del diavolo)"
                ' rather than the Latin name alone.
                TextBox1.Text = "Nome scientifico: Harpagophytum procumbens (artiglio del diavolo)" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radici secondarie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antinfiammatorio e analgesico." & ControlChars.CrLf & _
                "Artrosi, artrite, dolori articolari e reumatici, mal di schiena."
                TextBox1.Visible = True

            Case "Asparago"
                ' Lines(5) holds a use followed by a caution in a second sentence. Both stay on
                ' one line because no CrLf separates them.
                TextBox1.Text = "Nome scientifico: Asparagus officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma, germogli." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico e depurativo." & ControlChars.CrLf & _
                "Ritenzione idrica. Sconsigliato in caso di nefrite."
                TextBox1.Visible = True

            ' The label is matched as one literal. Nothing normalises the selected item before the
            ' comparison, so the ComboBox1 text must equal "Belladonna" character for character.
            Case "Belladonna"
                TextBox1.Text = "Nome scientifico: Atropa belladonna" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene atropina: antispasmodica, dilata la pupilla." & ControlChars.CrLf & _
                "Pianta molto velenosa: solo in medicinali preparati e prescritti dal medico."
                TextBox1.Visible = True

            Case "Betulla"
                ' There are three parts here: "foglie, corteccia, linfa.". The number of parts
                ' varies from entry to entry, so code that reads Lines(2) must not assume a fixed
                ' count.
                TextBox1.Text = "Nome scientifico: Betula pendula" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, corteccia, linfa." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica, depurativa, antireumatica." & ControlChars.CrLf & _
                "Ritenzione idrica, cellulite, gotta, calcoli urinari."
                TextBox1.Visible = True

            Case "Biancospino"
                ' The parts are "sommità fiorite.". With the 13-character prefix, that parts line
                ' is 29 characters long; the accented à counts as one character in a .NET string.
                TextBox1.Text = "Nome scientifico: Crataegus monogyna" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Sedativo, regolatore del ritmo cardiaco, ipotensivo." & ControlChars.CrLf & _
                "Palpitazioni, ansia, insonnia, pressione alta lieve."
                TextBox1.Visible = True

            ' The label Bonagra differs from the common name in the parenthesis, arrestabue. Only
            ' the label text decides the match; the name line plays no part in selection.
            Case "Bonagra"
                TextBox1.Text = "Nome scientifico: Ononis spinosa (arrestabue)" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica e depurativa." & ControlChars.CrLf & _
                "Ritenzione idrica, calcoli e infiammazioni delle vie urinarie, gotta."
                TextBox1.Visible = True

            Case "Brugo"
                ' Lines(4) lists three properties, the last with a qualifier. The line is plain
                ' text, so a qualifier needs no separate field.
                TextBox1.Text = "Nome scientifico: Calluna vulgaris" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico, antisettico delle vie urinarie, leggermente sedativo." & ControlChars.CrLf & _
                "Cistite, calcoli urinari, gotta."
                TextBox1.Visible = True

            Case "Calendula"
                ' Lines(4) uses a semicolon to add a second group of properties on the same line.
                ' The six-line layout stays intact because the box does not treat the semicolon as
                ' a separator.
                TextBox1.Text = "Nome scientifico: Calendula officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fiori." & ControlChars.CrLf & ControlChars.CrLf & _
                "Cicatrizzante, antinfiammatoria, lenitiva per la pelle; antispasmodica." & ControlChars.CrLf & _
                "Ferite, scottature, screpolature, dermatiti; dolori mestruali."
                TextBox1.Visible = True

            Case "Cappuccina"
                ' Like Arpagofito, this entry puts an alternative name in parentheses,
                ' "(nasturzio)". The parenthesis makes Lines(0) longer but does not add a line.
                TextBox1.Text = "Nome scientifico: Tropaeolum majus (nasturzio)" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, fiori, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antibatterica, espettorante, ricca di vitamina C." & ControlChars.CrLf & _
                "Bronchite, infezioni urinarie; in lozione per rinforzare i capelli."
                TextBox1.Visible = True

            Case "Carciofo"
                ' The name "Cynara cardunculus var. scolymus" contains a full stop in the middle.
                ' A reader that took full stops as section ends would cut the name here; only CrLf
                ' marks sections.
                TextBox1.Text = "Nome scientifico: Cynara cardunculus var. scolymus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Coleretico, protettore del fegato, diuretico; riduce il colesterolo." & ControlChars.CrLf & _
                "Digestione difficile, fegato affaticato, colesterolo alto."
                TextBox1.Visible = True

            Case "Cardiaca"
                ' The uses line lists three items. The word "nervosa" qualifies the first item
                ' only, because the items are separated by commas.
                TextBox1.Text = "Nome scientifico: Leonurus cardiaca" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Sedativa, calma il battito cardiaco." & ControlChars.CrLf & _
                "Palpitazioni di origine nervosa, ansia, disturbi della menopausa."
                TextBox1.Visible = True

            ' Cardo Benedetto and Cardo Mariano share their first word. The match uses the whole
            ' label, so each must appear whole in ComboBox1, keeping the capital letter of the
            ' second word.
            Case "Cardo Benedetto"
                TextBox1.Text = "Nome scientifico: Cnicus benedictus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Amaro tonico, aperitivo, digestivo, coleretico." & ControlChars.CrLf & _
                "Inappetenza, digestione lenta, pigrizia del fegato."
                TextBox1.Visible = True

            Case "Cardo Mariano"
                ' The parts line is "frutti (semi).", the same text as Aneto and Anice, so the
                ' parts line alone cannot identify the plant.
                TextBox1.Text = "Nome scientifico: Silybum marianum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti (semi)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene silimarina: protegge e rigenera il fegato." & ControlChars.CrLf & _
                "Disturbi del fegato, intossicazioni, digestione difficile."
                TextBox1.Visible = True

            Case "Carota"
                ' Lines(5) holds three uses separated by commas and a semicolon. The parenthesis
                ' "(carote cotte)" belongs to the item just before it.
                TextBox1.Text = "Nome scientifico: Daucus carota" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricca di carotene (provitamina A); i semi sono carminativi e diuretici." & ControlChars.CrLf & _
                "Vista, pelle, diarrea (carote cotte); gonfiore intestinale."
                TextBox1.Visible = True

            Case "Castagno"
                ' The parts are "foglie, corteccia, frutti.", three items, and Lines(4) then
                ' describes the leaves and the fruit in two groups split by a semicolon.
                TextBox1.Text = "Nome scientifico: Castanea sativa" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, corteccia, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Foglie sedative della tosse e astringenti; frutti nutrienti." & ControlChars.CrLf & _
                "Tosse convulsa (pertosse), diarrea."
                TextBox1.Visible = True

            Case "Cavolo"
                ' Lines(5) pairs a use of the juice with a use of the leaves, split by a
                ' semicolon, so the two uses stay on one line.
                TextBox1.Text = "Nome scientifico: Brassica oleracea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antinfiammatorio, cicatrizzante delle mucose, ricco di vitamine." & ControlChars.CrLf & _
                "Succo per gastrite e ulcera; foglie in impacchi su articolazioni dolenti."
                TextBox1.Visible = True

            ' A label that joins two names with " o " is one string. The ComboBox1 entry must hold
            ' both names in this order, because "Erba Limoncina" alone matches nothing.
            Case "Cedrina o Erba Limoncina"
                TextBox1.Text = "Nome scientifico: Aloysia citrodora" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Digestiva, carminativa, antispasmodica, leggermente sedativa." & ControlChars.CrLf & _
                "Digestione difficile, gonfiore, nervosismo."
                TextBox1.Visible = True

            Case "Celidonia"
                ' The parts are "parte aerea, lattice.", two items, the first made of two words.
                ' Splitting on spaces instead of ", " would give three pieces instead of two.
                TextBox1.Text = "Nome scientifico: Chelidonium majus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea, lattice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antispasmodica e coleretica; il lattice arancione è caustico." & ControlChars.CrLf & _
                "Lattice sulle verruche (uso esterno). Tossica a dosi elevate."
                TextBox1.Visible = True

            ' This label also joins two names with " o ". The capital M in "Minore" and the
            ' capital B in "Biondella" must match the ComboBox1 entry exactly.
            Case "Centaura Minore o Biondella"
                TextBox1.Text = "Nome scientifico: Centaurium erythraea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Amaro tonico, aperitiva, digestiva, febbrifuga." & ControlChars.CrLf & _
                "Inappetenza, digestione lenta, febbre."
                TextBox1.Visible = True

            Case "Cicoria"
                ' In Lines(5) a semicolon separates the uses from a note on the roasted root. Both
                ' stay on the uses line.
                TextBox1.Text = "Nome scientifico: Cichorium intybus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Depurativa, digestiva, coleretica, lassativa leggera." & ControlChars.CrLf & _
                "Stitichezza, fegato pigro; la radice tostata sostituisce il caffè."
                TextBox1.Visible = True

            Case "Cola"
                ' The parts line holds "semi (noci di cola).", one item whose parenthesis repeats
                ' the label name. Lines(0) still carries the Latin name "Cola nitida".
                TextBox1.Text = "Nome scientifico: Cola nitida" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: semi (noci di cola)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene caffeina: stimolante e tonica." & ControlChars.CrLf & _
                "Stanchezza fisica e mentale. Da evitare in caso di insonnia e ipertensione."
                TextBox1.Visible = True

            Case "Consolida"
                ' The note limiting use to the skin opens Lines(5) and ends with a colon before
                ' the list of uses, so it reads as one sentence on that line.
                TextBox1.Text = "Nome scientifico: Symphytum officinale" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene allantoina: cicatrizzante e antinfiammatoria." & ControlChars.CrLf & _
                "Solo per uso esterno: contusioni, distorsioni, fratture, ferite."
                TextBox1.Visible = True

            Case "Cotogno"
                ' The parts are "frutti, semi.". Lines(4) then describes each part in turn, split
                ' by a semicolon, following the same order as the parts list.
                TextBox1.Text = "Nome scientifico: Cydonia oblonga" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Frutti astringenti; i semi danno una mucillagine emolliente." & ControlChars.CrLf & _
                "Diarrea; screpolature della pelle, mal di gola."
                TextBox1.Visible = True

            ' The label is "Cramberry" exactly as written, while the text names Vaccinium
            ' macrocarpon. The ComboBox1 entry must use this label's spelling for the box to fill.
            Case "Cramberry"
                TextBox1.Text = "Nome scientifico: Vaccinium macrocarpon (mirtillo rosso americano)" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Impedisce ai batteri di aderire alle vie urinarie; antiossidante." & ControlChars.CrLf & _
                "Prevenzione della cistite e delle infezioni urinarie."
                TextBox1.Visible = True

            Case "Crespino"
                ' The parts line holds "corteccia della radice, frutti.", two items, the first
                ' made of three words. Lines(4) is one of the longer properties lines and still
                ' fits on a single line.
                TextBox1.Text = "Nome scientifico: Berberis vulgaris" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: corteccia della radice, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene berberina: coleretico, digestivo, antibatterico; frutti ricchi di vitamina C." & ControlChars.CrLf & _
                "Disturbi del fegato e della bile, digestione lenta."
                TextBox1.Visible = True

            Case "Curcuma"
                ' The parts line holds the single item "rizoma.", so with the 13-character prefix
                ' Lines(2) is 20 characters long. Curcuma, Genziana and Zenzero share that line
                ' length, though not all of them share the same text.
                TextBox1.Text = "Nome scientifico: Curcuma longa" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antinfiammatoria, antiossidante, coleretica, digestiva." & ControlChars.CrLf & _
                "Digestione difficile, dolori articolari, infiammazioni."
                TextBox1.Visible = True

            Case "Cuscuta"
                ' The parts are "parte aerea, semi.". Lines(4) opens with a description of the
                ' plant before the list of properties, so the properties line is not always a pure
                ' list.
                TextBox1.Text = "Nome scientifico: Cuscuta epithymum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Pianta parassita; lassativa, depurativa, coleretica." & ControlChars.CrLf & _
                "Usata nella tradizione per stitichezza e disturbi del fegato."
                TextBox1.Visible = True

            Case "Dragoncello"
                ' In Lines(5) a semicolon separates the uses from a remark about cooking. Both
                ' stay on the uses line.
                TextBox1.Text = "Nome scientifico: Artemisia dracunculus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Aperitivo, digestivo, carminativo." & ControlChars.CrLf & _
                "Inappetenza, digestione lenta, gonfiore; ottimo condimento."
                TextBox1.Visible = True

            Case "Drosera"
                ' The parts line holds "pianta intera.", one item of two words. Pilosella uses the
                ' same item, so different labels can share a parts line.
                TextBox1.Text = "Nome scientifico: Drosera rotundifolia" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: pianta intera." & ControlChars.CrLf & ControlChars.CrLf & _
                "Sedativa della tosse, antispasmodica delle vie respiratorie." & ControlChars.CrLf & _
                "Tosse secca e convulsa, pertosse, asma."
                TextBox1.Visible = True

            Case "Dulcamara"
                ' The parts line holds "fusti (rametti).". Lines(5) then gives the uses and the
                ' berry warning as two sentences on one line.
                TextBox1.Text = "Nome scientifico: Solanum dulcamara" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fusti (rametti)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Depurativa, diuretica." & ControlChars.CrLf & _
                "Eczemi e malattie della pelle. Le bacche sono velenose."
                TextBox1.Visible = True

            ' Sambuco has its own label, so choosing "Sambuco" runs that Case, not this one. This
            ' branch needs the full "Ebbio o Sambuco Selvatico" string.
            Case "Ebbio o Sambuco Selvatico"
                TextBox1.Text = "Nome scientifico: Sambucus ebulus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, foglie, fiori." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico, lassativo, antireumatico." & ControlChars.CrLf & _
                "Ritenzione idrica, dolori reumatici. Le bacche sono tossiche."
                TextBox1.Visible = True

            Case "Echinacea"
                ' Two species are listed, separated by a comma. Lines(0).Substring(18) therefore
                ' gives "Echinacea purpurea, Echinacea angustifolia", and a consumer must split it
                ' on ", " to get the single names.
                TextBox1.Text = "Nome scientifico: Echinacea purpurea, Echinacea angustifolia" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, parte aerea." & ControlChars.CrLf & ControlChars.CrLf & _
                "Stimola le difese immunitarie." & ControlChars.CrLf & _
                "Raffreddore, influenza, infezioni ricorrenti."
                TextBox1.Visible = True

            Case "Edera"
                ' Lines(5) mixes internal uses, an external use and a warning, separated by a
                ' semicolon and a full stop, all on one line.
                TextBox1.Text = "Nome scientifico: Hedera helix" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Espettorante, antispasmodica dei bronchi." & ControlChars.CrLf & _
                "Tosse, catarro, bronchite; uso esterno per la cellulite. Bacche velenose."
                TextBox1.Visible = True

            Case "Elicriso"
                ' The parts line is "sommità fiorite.", the same as Achillea, Agrimonia and
                ' others, so it is 29 characters long here too.
                TextBox1.Text = "Nome scientifico: Helichrysum italicum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antinfiammatorio, antiallergico, espettorante, lenitivo per la pelle." & ControlChars.CrLf & _
                "Tosse, allergie, eritemi, scottature."
                TextBox1.Visible = True

            Case "Epilobio"
                ' The parts line holds "parte aerea.", one item of two words. Its closing full
                ' stop ends the list.
                TextBox1.Text = "Nome scientifico: Epilobium parviflorum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antinfiammatorio delle vie urinarie e della prostata." & ControlChars.CrLf & _
                "Ingrossamento della prostata, disturbi della minzione."
                TextBox1.Visible = True

            ' In "Equiseto o Coda cavallina" the second name has a capital C but a lowercase c.
            ' Both must appear exactly like this in ComboBox1.
            Case "Equiseto o Coda cavallina"
                ' The parts line holds "fusti sterili.", and Lines(4) opens with a phrase ending
                ' in a colon before the list of properties.
                TextBox1.Text = "Nome scientifico: Equisetum arvense" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fusti sterili." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricco di silicio: rimineralizzante, diuretico, emostatico." & ControlChars.CrLf & _
                "Unghie e capelli fragili, ossa, ritenzione idrica."
                TextBox1.Visible = True

            ' This label joins "Erba Benedetta" and "Ambretta" with " o ". The ComboBox1 entry
            ' must hold the full string, both names in this order.
            Case "Erba Benedetta o Ambretta"
                TextBox1.Text = "Nome scientifico: Geum urbanum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente, tonica, digestiva; odora di chiodi di garofano." & ControlChars.CrLf & _
                "Diarrea, gengiviti e mal di gola (gargarismi)."
                TextBox1.Visible = True

            Case "Erica"
                ' Erica's parts line is "sommità fiorite.", the same text as several other
                ' entries, so it cannot serve as a key.
                TextBox1.Text = "Nome scientifico: Erica arborea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica, antisettica delle vie urinarie." & ControlChars.CrLf & _
                "Cistite, calcoli urinari, ritenzione idrica."
                TextBox1.Visible = True

            Case "Eucalipto"
                ' Lines(5) ends with the forms of use after a comma, "in suffumigi e infuso.", so
                ' those forms stay on the uses line with the rest.
                TextBox1.Text = "Nome scientifico: Eucalyptus globulus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Balsamico, espettorante, antisettico delle vie respiratorie." & ControlChars.CrLf & _
                "Raffreddore, sinusite, bronchite, in suffumigi e infuso."
                TextBox1.Visible = True

            Case "Fagiolo"
                ' "baccelli senza semi." is a single item even though it contains the word "semi".
                ' Searching the parts line for "semi" would wrongly count this as a seed entry.
                TextBox1.Text = "Nome scientifico: Phaseolus vulgaris" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: baccelli senza semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico, leggermente ipoglicemizzante." & ControlChars.CrLf & _
                "Ritenzione idrica; aiuto nella glicemia alta lieve."
                TextBox1.Visible = True

            Case "Finocchio"
                ' The parts are "frutti (semi), radice.", two items. The first repeats the Aneto
                ' and Anice text, then a second part follows after the comma.
                TextBox1.Text = "Nome scientifico: Foeniculum vulgare" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti (semi), radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Carminativo, digestivo, antispasmodico, galattogogo." & ControlChars.CrLf & _
                "Meteorismo, aerofagia, coliche; favorisce la produzione di latte."
                TextBox1.Visible = True

            Case "Fragola"
                ' Three parts, "foglie, radice, frutti."; Lines(4) describes only leaves and
                ' fruit, so the parts list and the properties line need not cover the same items.
                TextBox1.Text = "Nome scientifico: Fragaria vesca" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, radice, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Foglie astringenti e diuretiche; frutti rinfrescanti, ricchi di vitamina C." & ControlChars.CrLf & _
                "Diarrea, ritenzione idrica, gotta."
                TextBox1.Visible = True

            Case "Frangola"
                TextBox1.Text = "Nome scientifico: Frangula alnus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: corteccia invecchiata almeno un anno." & ControlChars.CrLf & ControlChars.CrLf & _
                "Lassativa." & ControlChars.CrLf & _
                "Stitichezza occasionale. Non usare a lungo né in gravidanza."
                TextBox1.Visible = True

            Case "Frassino"
                ' Lines(4) lists three properties. The last, "lassativo leggero", is two words
                ' kept together between commas.
                TextBox1.Text = "Nome scientifico: Fraxinus excelsior" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, corteccia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico, antireumatico, lassativo leggero." & ControlChars.CrLf & _
                "Gotta, dolori reumatici, ritenzione idrica."
                TextBox1.Visible = True

            ' This label joins "Frassinella" and "Limonella" with " o ". Typing only one of the
            ' two names in ComboBox1 leaves the box unchanged.
            Case "Frassinella o Limonella"
                TextBox1.Text = "Nome scientifico: Dictamnus albus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Un tempo usata come antispasmodica e per regolare il ciclo." & ControlChars.CrLf & _
                "Poco usata oggi: irrita la pelle esposta al sole."
                TextBox1.Visible = True

            Case "Fumaria"
                ' The parts line holds "parte aerea fiorita.", one item of three words.
                TextBox1.Text = "Nome scientifico: Fumaria officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea fiorita." & ControlChars.CrLf & ControlChars.CrLf & _
                "Depurativa, regolatrice del flusso della bile." & ControlChars.CrLf & _
                "Disturbi del fegato e della cistifellea, malattie della pelle."
                TextBox1.Visible = True

            Case "Gelso"
                ' Two species separated by a comma, as in Echinacea. Lines(5) ends with a use of
                ' the fruit syrup after a semicolon.
                TextBox1.Text = "Nome scientifico: Morus nigra, Morus alba" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Foglie ipoglicemizzanti; frutti lassativi leggeri e astringenti per la gola." & ControlChars.CrLf & _
                "Glicemia alta lieve; sciroppo dei frutti per gargarismi."
                TextBox1.Visible = True

            Case "Genziana"
                ' Lines(5) ends with the short sentence "Pianta protetta.", which is a note rather
                ' than a use and rides on the same line.
                TextBox1.Text = "Nome scientifico: Gentiana lutea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Amaro tonico, aperitiva, digestiva, febbrifuga." & ControlChars.CrLf & _
                "Inappetenza, digestione lenta, convalescenza. Pianta protetta."
                TextBox1.Visible = True

            Case "Ginepro"
                ' The parts line holds "galbuli (bacche).", one item. Lines(5) holds uses and
                ' cautions as two sentences.
                TextBox1.Text = "Nome scientifico: Juniperus communis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: galbuli (bacche)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico, antisettico delle vie urinarie, digestivo, antireumatico." & ControlChars.CrLf & _
                "Cistite, gotta, digestione lenta. Da evitare in gravidanza e con malattie dei reni."
                TextBox1.Visible = True

            Case "Ginestra"
                TextBox1.Text = "Nome scientifico: Spartium junceum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fiori." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica." & ControlChars.CrLf & _
                "Usata nella tradizione per la ritenzione idrica. Tossica a dosi elevate."
                TextBox1.Visible = True

            ' The label is "Gingko biloba" while the name line reads "Ginkgo biloba". Only the
            ' label spelling decides the match, so the ComboBox1 entry must be written "Gingko".
            Case "Gingko biloba"
                TextBox1.Text = "Nome scientifico: Ginkgo biloba" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Migliora la circolazione periferica e cerebrale; antiossidante." & ControlChars.CrLf & _
                "Memoria debole, vertigini, ronzii alle orecchie, mani e piedi freddi."
                TextBox1.Visible = True

            ' "Ginseng siberiano" has a lowercase s. Under a case-sensitive comparison, "Ginseng
            ' Siberiano" in ComboBox1 would match nothing.
            Case "Ginseng siberiano"
                TextBox1.Text = "Nome scientifico: Eleutherococcus senticosus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Adattogeno, tonico, aumenta la resistenza allo stress." & ControlChars.CrLf & _
                "Stanchezza fisica e mentale, convalescenza."
                TextBox1.Visible = True

            Case "Gramigna"
                ' Gramigna's uses line is the same text as Erica's and Verga d'Oro's. Identical
                ' uses text is allowed because only the label selects the Case.
                TextBox1.Text = "Nome scientifico: Elymus repens" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica, depurativa, emolliente delle vie urinarie." & ControlChars.CrLf & _
                "Cistite, calcoli urinari, ritenzione idrica."
                TextBox1.Visible = True

            Case "Grano o Frumento"
                ' Three parts, "semi (cariossidi), germe, crusca.". Splitting on ", " gives "semi
                ' (cariossidi)", "germe" and "crusca.", since this parenthesis holds no comma.
                TextBox1.Text = "Nome scientifico: Triticum aestivum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: semi (cariossidi), germe, crusca." & ControlChars.CrLf & ControlChars.CrLf & _
                "Nutriente; il germe è ricco di vitamina E, la crusca di fibre." & ControlChars.CrLf & _
                "La crusca per la stitichezza; il germe per stanchezza e convalescenza."
                TextBox1.Visible = True

            ' Granturco has two labels side by side in one string, "Granturco o Granoturco", which
            ' differ by a single letter. ComboBox1 needs the full string.
            Case "Granturco o Granoturco"
                TextBox1.Text = "Nome scientifico: Zea mays" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: stimmi (barba del mais)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico, emolliente delle vie urinarie." & ControlChars.CrLf & _
                "Cistite, calcoli urinari, ritenzione idrica."
                TextBox1.Visible = True

            Case "Hamamelis"
                ' The parts are "foglie, corteccia.". Lines(5) lists four conditions separated by
                ' commas.
                TextBox1.Text = "Nome scientifico: Hamamelis virginiana" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, corteccia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente, vasocostrittore, protettore dei capillari." & ControlChars.CrLf & _
                "Varici, emorroidi, fragilità capillare, pelle arrossata."
                TextBox1.Visible = True

            Case "Iperico"
                ' Lines(5) holds three sentences on one line. Every sentence of a uses entry stays
                ' on Lines(5) because the text adds no CrLf after the uses.
                TextBox1.Text = "Nome scientifico: Hypericum perforatum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antidepressivo lieve; l'oleolito è cicatrizzante." & ControlChars.CrLf & _
                "Umore basso, ansia; olio su scottature e ferite. Interagisce con molti farmaci, rende la pelle sensibile al sole."
                TextBox1.Visible = True

            Case "Ippocastano"
                ' Lines(4) opens with "Contiene escina:". A colon used to introduce a substance
                ' name appears in several entries and carries no layout meaning.
                TextBox1.Text = "Nome scientifico: Aesculus hippocastanum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: semi, corteccia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene escina: protegge le vene, riduce gli edemi." & ControlChars.CrLf & _
                "Varici, gambe pesanti, emorroidi, fragilità capillare."
                TextBox1.Visible = True

            ' The label Jasione is also the genus in the name line. The match uses the label
            ' alone.
            Case "Jasione"
                TextBox1.Text = "Nome scientifico: Jasione montana" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: pianta fiorita." & ControlChars.CrLf & ControlChars.CrLf & _
                "Pianta dei prati aridi dai fiori azzurri, poco studiata." & ControlChars.CrLf & _
                "Impiego solo nella tradizione popolare; efficacia non provata."
                TextBox1.Visible = True

            Case "Lespedeza"
                ' The parts line holds "parte aerea.". Lines(5) ends with a qualifying phrase
                ' after a comma.
                TextBox1.Text = "Nome scientifico: Lespedeza capitata" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica; aiuta a ridurre l'urea nel sangue." & ControlChars.CrLf & _
                "Ritenzione idrica, azotemia alta, su consiglio del medico."
                TextBox1.Visible = True

            Case "Limone"
                ' The parts line "frutto (succo, scorza)." has a comma inside its parenthesis.
                ' Splitting Lines(2).Substring(13) on ", " gives "frutto (succo" and "scorza).",
                ' which breaks the parenthesis.
                TextBox1.Text = "Nome scientifico: Citrus limon" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutto (succo, scorza)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricco di vitamina C; antisettico, rinfrescante, digestivo." & ControlChars.CrLf & _
                "Raffreddore, mal di gola, digestione lenta."
                TextBox1.Visible = True

            Case "Luppolo"
                ' The parts line holds "coni (infiorescenze femminili).", one item with a two-word
                ' parenthesis.
                TextBox1.Text = "Nome scientifico: Humulus lupulus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: coni (infiorescenze femminili)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Sedativo, favorisce il sonno; amaro digestivo." & ControlChars.CrLf & _
                "Insonnia, ansia, nervosismo, inappetenza."
                TextBox1.Visible = True

            Case "Maggiorana"
                ' The parts line is "foglie, sommità fiorite.", two items. The second is the same
                ' text that forms the whole parts line of many other entries.
                TextBox1.Text = "Nome scientifico: Origanum majorana" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Digestiva, carminativa, antispasmodica, leggermente sedativa." & ControlChars.CrLf & _
                "Digestione difficile, gonfiore, crampi addominali, nervosismo."
                TextBox1.Visible = True

            Case "Malva"
                ' The parts line is "fiori, foglie.". Lines(4) and Lines(5) each list three items.
                TextBox1.Text = "Nome scientifico: Malva sylvestris" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fiori, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Emolliente, lenitiva, lassativa leggera." & ControlChars.CrLf & _
                "Tosse, infiammazioni della bocca e della gola, stitichezza."
                TextBox1.Visible = True

            Case "Marrobbio"
                ' The label is "Marrobbio" as written. The name line reads "Marrubium vulgare",
                ' and the match uses the label.
                TextBox1.Text = "Nome scientifico: Marrubium vulgare" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Espettorante, amaro tonico, digestivo." & ControlChars.CrLf & _
                "Tosse, bronchite, catarro, inappetenza."
                TextBox1.Visible = True

            Case "Melanzana"
                ' Lines(5) ends with the note "Si mangia solo cotta.", a short sentence on the
                ' same line as the uses.
                TextBox1.Text = "Nome scientifico: Solanum melongena" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutto." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica, coleretica, aiuta a ridurre il colesterolo." & ControlChars.CrLf & _
                "Colesterolo alto, digestione lenta. Si mangia solo cotta."
                TextBox1.Visible = True

            Case "Meliloto"
                ' Lines(4) lists four properties. The last, "leggermente sedativo", qualifies only
                ' itself.
                TextBox1.Text = "Nome scientifico: Melilotus officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Protettore delle vene, antiedemigeno, antispasmodico, leggermente sedativo." & ControlChars.CrLf & _
                "Gambe pesanti, varici, emorroidi, insonnia lieve."
                TextBox1.Visible = True

            Case "Melissa"
                ' Melissa's parts line is "foglie.", so Lines(2) is "Parti usate: foglie.", 20
                ' characters long.
                TextBox1.Text = "Nome scientifico: Melissa officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Sedativa, antispasmodica, digestiva." & ControlChars.CrLf & _
                "Ansia, insonnia, crampi allo stomaco, digestione nervosa."
                TextBox1.Visible = True

            Case "Melo"
                ' Lines(5) gives two uses of the fruit separated by a comma, each tied to a
                ' different preparation.
                TextBox1.Text = "Nome scientifico: Malus domestica" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Il frutto regola l'intestino grazie alla pectina; diuretico." & ControlChars.CrLf & _
                "Mela grattugiata per la diarrea, mela cotta per la stitichezza."
                TextBox1.Visible = True

            ' "Menta Piperita" has a capital P while "Menta puleggia o Mentuccia" has a lowercase
            ' p. Each must be entered in ComboBox1 exactly as its label reads.
            Case "Menta Piperita"
                TextBox1.Text = "Nome scientifico: Mentha x piperita" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Digestiva, carminativa, antispasmodica, rinfrescante." & ControlChars.CrLf & _
                "Digestione difficile, nausea, colon irritabile, mal di testa."
                TextBox1.Visible = True

            Case "Menta puleggia o Mentuccia"
                ' Lines(5) holds uses, then a warning about the essential oil and pregnancy,
                ' separated by full stops and a semicolon on one line.
                TextBox1.Text = "Nome scientifico: Mentha pulegium" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Digestiva, carminativa, antispasmodica." & ControlChars.CrLf & _
                "Digestione difficile, gonfiore. L'olio essenziale è tossico; da evitare in gravidanza."
                TextBox1.Visible = True

            Case "Mercorella"
                ' The parts line holds "parte aerea.". Lines(5) ends with a short warning
                ' sentence.
                TextBox1.Text = "Nome scientifico: Mercurialis annua" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea." & ControlChars.CrLf & ControlChars.CrLf & _
                "Lassativa, diuretica." & ControlChars.CrLf & _
                "Usata nella tradizione per la stitichezza. Fresca è tossica."
                TextBox1.Visible = True

            Case "Mirtillo"
                ' Lines(4) describes fruit and leaves in two groups split by a semicolon, and is
                ' among the longest properties lines.
                TextBox1.Text = "Nome scientifico: Vaccinium myrtillus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Frutti protettori dei capillari e della vista, astringenti se secchi; foglie ipoglicemizzanti." & ControlChars.CrLf & _
                "Fragilità capillare, vista stanca, diarrea."
                TextBox1.Visible = True

            Case "Mughetto"
                ' Lines(5) opens with a warning followed by a colon, so the warning takes the
                ' place of the uses on that line.
                TextBox1.Text = "Nome scientifico: Convallaria majalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fiori, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene glucosidi che rafforzano il cuore; diuretico." & ControlChars.CrLf & _
                "Pianta molto velenosa: solo in medicinali prescritti dal medico."
                TextBox1.Visible = True

            Case "Nespolo"
                TextBox1.Text = "Nome scientifico: Mespilus germanica" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente." & ControlChars.CrLf & _
                "Diarrea; gargarismi per il mal di gola."
                TextBox1.Visible = True

            Case "Noce"
                ' The parts are "foglie, mallo, frutti.". Lines(4) is split by a semicolon into
                ' leaves and fruit.
                TextBox1.Text = "Nome scientifico: Juglans regia" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, mallo, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Foglie astringenti, depurative, antisettiche; frutti nutrienti, ricchi di omega-3." & ControlChars.CrLf & _
                "Malattie della pelle, gengiviti, sudorazione dei piedi."
                TextBox1.Visible = True

            Case "Olivo"
                ' The parts line is "foglie, olio.". Lines(4) names each part in turn, split by a
                ' semicolon.
                TextBox1.Text = "Nome scientifico: Olea europaea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, olio." & ControlChars.CrLf & ControlChars.CrLf & _
                "Foglie ipotensive e ipoglicemizzanti; olio emolliente e lassativo leggero." & ControlChars.CrLf & _
                "Pressione alta lieve, stitichezza, pelle secca."
                TextBox1.Visible = True

            Case "Olmo"
                ' Olmo has one part, "corteccia.", so Lines(2) is 23 characters long.
                TextBox1.Text = "Nome scientifico: Ulmus minor" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: corteccia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente, depurativo." & ControlChars.CrLf & _
                "Malattie della pelle, diarrea."
                TextBox1.Visible = True

            Case "Origano"
                ' Origano's name "Origanum vulgare" shares its genus with Maggiorana's "Origanum
                ' majorana". The labels differ, so each branch runs on its own.
                TextBox1.Text = "Nome scientifico: Origanum vulgare" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antisettico, espettorante, digestivo, antispasmodico." & ControlChars.CrLf & _
                "Tosse, bronchite, digestione difficile."
                TextBox1.Visible = True

            ' "Ortica Comune" has a capital C in the second word. Without it, a case-sensitive
            ' comparison would not reach this Case.
            Case "Ortica Comune"
                TextBox1.Text = "Nome scientifico: Urtica dioica" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Foglie rimineralizzanti, depurative, diuretiche, ricche di ferro; radice per la prostata." & ControlChars.CrLf & _
                "Anemia, stanchezza, capelli fragili, ingrossamento della prostata."
                TextBox1.Visible = True

            Case "Ortosifon"
                ' The parenthetical common name "(tè di Giava)" contains an accented è, which is
                ' stored as one character of the string.
                TextBox1.Text = "Nome scientifico: Orthosiphon aristatus (tè di Giava)" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico, depurativo." & ControlChars.CrLf & _
                "Ritenzione idrica, cellulite, calcoli urinari."
                TextBox1.Visible = True

            Case "Papaya"
                ' The parts are "frutto, lattice.". Lines(5) lists two uses.
                TextBox1.Text = "Nome scientifico: Carica papaya" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutto, lattice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene papaina: aiuta a digerire le proteine; antiossidante." & ControlChars.CrLf & _
                "Digestione difficile, gonfiore."
                TextBox1.Visible = True

            Case "Parietaria"
                ' Lines(5) lists three uses and then adds a sentence about the pollen on the same
                ' line.
                TextBox1.Text = "Nome scientifico: Parietaria officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica, emolliente, depurativa." & ControlChars.CrLf & _
                "Cistite, calcoli urinari, ritenzione idrica. Il polline è molto allergizzante."
                TextBox1.Visible = True

            Case "Pero"
                ' Lines(4) covers leaves and fruit split by a semicolon. The parts order "foglie,
                ' frutti." matches the order in Lines(4).
                TextBox1.Text = "Nome scientifico: Pyrus communis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Foglie diuretiche e antisettiche delle vie urinarie; frutti rinfrescanti." & ControlChars.CrLf & _
                "Cistite, ritenzione idrica, stitichezza lieve."
                TextBox1.Visible = True

            Case "Pervinca"
                ' Lines(5) ends with a qualifier after a comma, as in Lespedeza.
                TextBox1.Text = "Nome scientifico: Vinca minor" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene vincamina: migliora la circolazione cerebrale; astringente." & ControlChars.CrLf & _
                "Memoria debole, vertigini, su consiglio del medico."
                TextBox1.Visible = True

            Case "Piantaggine"
                ' Two species separated by a comma, so Lines(0).Substring(18) gives "Plantago
                ' major, Plantago lanceolata".
                TextBox1.Text = "Nome scientifico: Plantago major, Plantago lanceolata" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Emolliente, espettorante, antinfiammatoria; i semi sono lassativi." & ControlChars.CrLf & _
                "Tosse, bronchite; foglie fresche su punture di insetti."
                TextBox1.Visible = True

            ' Pilosella and Pimpinella are adjacent and share their first two letters. Each Case
            ' needs its full label, since a prefix never matches.
            Case "Pilosella"
                TextBox1.Text = "Nome scientifico: Pilosella officinarum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: pianta intera." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica, antibatterica." & ControlChars.CrLf & _
                "Ritenzione idrica, cellulite, infiammazioni urinarie."
                TextBox1.Visible = True

            ' The name line holds "Sanguisorba minor" even though the label is Pimpinella. The
            ' Latin "Pimpinella anisum" belongs to the Anice branch.
            Case "Pimpinella"
                TextBox1.Text = "Nome scientifico: Sanguisorba minor" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente, digestiva, diuretica." & ControlChars.CrLf & _
                "Diarrea, digestione lenta; ottima in insalata."
                TextBox1.Visible = True

            Case "Pino"
                ' The parts line "gemme, aghi, resina." is the same text as Abete's.
                TextBox1.Text = "Nome scientifico: Pinus sylvestris" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: gemme, aghi, resina." & ControlChars.CrLf & ControlChars.CrLf & _
                "Balsamico, espettorante, antisettico delle vie respiratorie." & ControlChars.CrLf & _
                "Tosse, catarro, bronchite, raffreddore."
                TextBox1.Visible = True

            Case "Polmonaria"
                ' The parts line holds "foglie.". Lines(5) lists three uses.
                TextBox1.Text = "Nome scientifico: Pulmonaria officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Emolliente, espettorante, astringente." & ControlChars.CrLf & _
                "Tosse, raucedine, bronchite."
                TextBox1.Visible = True

            Case "Portulaca"
                ' Lines(5) has a use and a cooking note separated by a semicolon.
                TextBox1.Text = "Nome scientifico: Portulaca oleracea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, fusti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricca di omega-3 e vitamine; diuretica, rinfrescante." & ControlChars.CrLf & _
                "Ritenzione idrica; si consuma in insalata."
                TextBox1.Visible = True

            Case "Prezzemolo"
                ' The parts line lists three items, "foglie, radice, semi.". Lines(5) ends with a
                ' caution about two of them.
                TextBox1.Text = "Nome scientifico: Petroselinum crispum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, radice, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretico, digestivo, ricco di vitamina C." & ControlChars.CrLf & _
                "Ritenzione idrica, digestione lenta. Semi e radice da evitare in gravidanza."
                TextBox1.Visible = True

            Case "Primula"
                ' Lines(4) describes root and flowers in turn, separated by a semicolon.
                TextBox1.Text = "Nome scientifico: Primula veris" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, fiori." & ControlChars.CrLf & ControlChars.CrLf & _
                "La radice è espettorante; i fiori sono leggermente sedativi." & ControlChars.CrLf & _
                "Tosse, catarro, bronchite."
                TextBox1.Visible = True

            Case "Pungitopo"
                ' The parts line holds "rizoma.", one item. Lines(5) lists three uses.
                TextBox1.Text = "Nome scientifico: Ruscus aculeatus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma." & ControlChars.CrLf & ControlChars.CrLf & _
                "Tonifica le vene, antinfiammatorio, diuretico." & ControlChars.CrLf & _
                "Varici, gambe pesanti, emorroidi."
                TextBox1.Visible = True

            Case "Quercia"
                ' Quercia and Rovere both name Quercus species. They are told apart only by their
                ' labels and the species word in Lines(0).
                TextBox1.Text = "Nome scientifico: Quercus robur" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: corteccia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricca di tannini: astringente." & ControlChars.CrLf & _
                "Diarrea, gargarismi, emorroidi; pediluvi per la sudorazione dei piedi."
                TextBox1.Visible = True

            Case "Rabarbaro"
                ' Lines(4) links dose to effect in one sentence, and Lines(5) adds a caution as a
                ' second sentence.
                TextBox1.Text = "Nome scientifico: Rheum palmatum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma." & ControlChars.CrLf & ControlChars.CrLf & _
                "A piccole dosi tonico e digestivo, a dosi maggiori lassativo." & ControlChars.CrLf & _
                "Digestione lenta, stitichezza. Da evitare in gravidanza e con i calcoli."
                TextBox1.Visible = True

            Case "Rafano"
                ' Lines(4) lists four properties, the last with a qualifier after a semicolon.
                TextBox1.Text = "Nome scientifico: Armoracia rusticana" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Stimola la digestione, antibatterico, espettorante; irritante sulla pelle." & ControlChars.CrLf & _
                "Inappetenza, catarro, raffreddore."
                TextBox1.Visible = True

            Case "Raperonzolo"
                ' Lines(5) joins a note on eating the plant and a use, split by a semicolon.
                TextBox1.Text = "Nome scientifico: Campanula rapunculus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Rinfrescante, depurativo, diuretico leggero." & ControlChars.CrLf & _
                "Si mangia in insalata; usato per infiammazioni della bocca e della gola."
                TextBox1.Visible = True

            ' "Regina dei prati" is all lowercase after the first word. A capitalised "Prati" in
            ' ComboBox1 would fail a case-sensitive comparison.
            Case "Regina dei prati"
                TextBox1.Text = "Nome scientifico: Filipendula ulmaria" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene salicilati: antinfiammatoria, antidolorifica, febbrifuga, diuretica." & ControlChars.CrLf & _
                "Dolori reumatici, febbre, ritenzione idrica."
                TextBox1.Visible = True

            Case "Ricino"
                ' The parts line "semi (olio)." is one item whose parenthesis names what is taken
                ' from the seeds.
                TextBox1.Text = "Nome scientifico: Ricinus communis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: semi (olio)." & ControlChars.CrLf & ControlChars.CrLf & _
                "L'olio è un forte purgante." & ControlChars.CrLf & _
                "Stitichezza ostinata. I semi sono molto velenosi."
                TextBox1.Visible = True

            Case "Romice"
                ' The parts line holds "radice.", so Lines(2) is 20 characters long, like the
                ' other single-word parts of the same length.
                TextBox1.Text = "Nome scientifico: Rumex crispus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Depurativo, lassativo leggero, tonico." & ControlChars.CrLf & _
                "Malattie della pelle, stitichezza."
                TextBox1.Visible = True

            ' The label "Rosa Canina" has a capital C while the name line reads "Rosa canina".
            ' Copying the name from the text into ComboBox1 would not match under a case-sensitive
            ' comparison.
            Case "Rosa Canina"
                TextBox1.Text = "Nome scientifico: Rosa canina" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti (cinorrodi), fiori." & ControlChars.CrLf & ControlChars.CrLf & _
                "Frutti ricchissimi di vitamina C; astringenti." & ControlChars.CrLf & _
                "Raffreddore, influenza, stanchezza, difese basse."
                TextBox1.Visible = True

            ' The name "Salvia rosmarinus" begins like Salvia's and Salvia Verbenaca's names. Only
            ' the label Rosmarino selects this branch.
            Case "Rosmarino"
                TextBox1.Text = "Nome scientifico: Salvia rosmarinus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Digestivo, coleretico, tonico, stimola la circolazione." & ControlChars.CrLf & _
                "Digestione lenta, stanchezza; frizioni per dolori muscolari e per i capelli."
                TextBox1.Visible = True

            Case "Rovere"
                ' Rovere's parts line, "corteccia.", is the same as Quercia's, and both Lines(4)
                ' begin with "Ricca di tannini:".
                TextBox1.Text = "Nome scientifico: Quercus petraea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: corteccia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricca di tannini: astringente, emostatica." & ControlChars.CrLf & _
                "Diarrea, gargarismi, emorroidi, geloni."
                TextBox1.Visible = True

            Case "Rovo"
                ' The parts line holds three items, the last with a parenthesis: "foglie,
                ' germogli, frutti (more).".
                TextBox1.Text = "Nome scientifico: Rubus ulmifolius" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, germogli, frutti (more)." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente, antinfiammatorio." & ControlChars.CrLf & _
                "Diarrea, gengiviti, mal di gola (gargarismi)."
                TextBox1.Visible = True

            Case "Ruta"
                ' Lines(5) holds only cautions, separated by a comma and a semicolon, and no use.
                TextBox1.Text = "Nome scientifico: Ruta graveolens" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Protegge i capillari, antispasmodica." & ControlChars.CrLf & _
                "Tossica a dosi elevate, irrita la pelle al sole; vietata in gravidanza."
                TextBox1.Visible = True

            ' Salicaria and Salice share their first five letters. The labels differ, so the match
            ' never confuses them.
            Case "Salicaria"
                TextBox1.Text = "Nome scientifico: Lythrum salicaria" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente, antidiarroica, emostatica." & ControlChars.CrLf & _
                "Diarrea, piccole emorragie."
                TextBox1.Visible = True

            Case "Salice"
                ' The parts line is "corteccia.". Lines(4) opens with "Contiene salicina:" before
                ' the list of properties.
                TextBox1.Text = "Nome scientifico: Salix alba" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: corteccia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene salicina: antinfiammatorio, analgesico, febbrifugo." & ControlChars.CrLf & _
                "Dolori reumatici, mal di testa, febbre."
                TextBox1.Visible = True

            ' "Salvia" is a label of its own and is not a prefix match. Choosing "Salvia
            ' Verbenaca" runs the next Case, never this one.
            Case "Salvia"
                TextBox1.Text = "Nome scientifico: Salvia officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antisettica, digestiva, tonica, riduce la sudorazione." & ControlChars.CrLf & _
                "Gargarismi per gola e gengive, digestione lenta, vampate della menopausa."
                TextBox1.Visible = True

            ' The label "Salvia Verbenaca" has a capital V while the name line reads "Salvia
            ' verbenaca", so the label and the shown name differ in case.
            Case "Salvia Verbenaca"
                TextBox1.Text = "Nome scientifico: Salvia verbenaca" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Tonica, digestiva, antisettica; i semi sono mucillaginosi." & ControlChars.CrLf & _
                "Digestione lenta; nella tradizione i semi servivano a pulire l'occhio."
                TextBox1.Visible = True

            Case "Sambuco"
                ' The parts line is "fiori, frutti maturi.", two items, the second made of two
                ' words.
                TextBox1.Text = "Nome scientifico: Sambucus nigra" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fiori, frutti maturi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Fiori sudoriferi e diuretici; frutti maturi cotti lassativi." & ControlChars.CrLf & _
                "Febbre, raffreddore, influenza. Bacche crude e parti verdi sono tossiche."
                TextBox1.Visible = True

            Case "Saponaria"
                ' Lines(5) ends with a caution sentence after the uses.
                TextBox1.Text = "Nome scientifico: Saponaria officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene saponine: espettorante, depurativa, detergente." & ControlChars.CrLf & _
                "Tosse con catarro, malattie della pelle. Irritante a dosi elevate."
                TextBox1.Visible = True

            Case "Senape nera"
                ' The parts line holds "semi.", so Lines(2) is "Parti usate: semi.", 18 characters
                ' long.
                TextBox1.Text = "Nome scientifico: Brassica nigra" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Rubefacente, stimola la digestione." & ControlChars.CrLf & _
                "Impacchi caldi (senapismi) per bronchite e dolori reumatici."
                TextBox1.Visible = True

            ' This label joins "Serpillo" and "Pepolino" with " o ". Its name "Thymus serpyllum"
            ' shares the genus with Timo.
            Case "Serpillo o Pepolino"
                TextBox1.Text = "Nome scientifico: Thymus serpyllum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antisettico, espettorante, digestivo, antispasmodico." & ControlChars.CrLf & _
                "Tosse, bronchite, digestione difficile."
                TextBox1.Visible = True

            Case "Sigillo di Salomone"
                ' "Sigillo di Salomone" is a three-word label. Each word and each space must match
                ' the ComboBox1 entry.
                TextBox1.Text = "Nome scientifico: Polygonatum multiflorum" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antinfiammatorio, lenitivo." & ControlChars.CrLf & _
                "Uso esterno su contusioni ed ecchimosi. Le bacche sono velenose."
                TextBox1.Visible = True

            Case "Soia"
                ' Lines(4) opens with "Contiene" and a colon-free list, then adds a clause after a
                ' semicolon.
                TextBox1.Text = "Nome scientifico: Glycine max" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene isoflavoni e lecitina; ricca di proteine." & ControlChars.CrLf & _
                "Disturbi della menopausa, colesterolo alto."
                TextBox1.Visible = True

            Case "Sorbo"
                ' Traced length: the name line is 34 characters, "Parti usate: frutti." 20,
                ' "Astringente, ricco di vitamina C." 33 and "Diarrea." 8. With four CrLf pairs (8
                ' characters), TextBox1.Text holds 103 characters.
                TextBox1.Text = "Nome scientifico: Sorbus domestica" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Astringente, ricco di vitamina C." & ControlChars.CrLf & _
                "Diarrea."
                TextBox1.Visible = True

            Case "Spinacio"
                ' Lines(4) lists the contents and then adds a property after a semicolon, all on
                ' one line.
                TextBox1.Text = "Nome scientifico: Spinacia oleracea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricco di sali minerali, vitamine e acido folico; lassativo leggero." & ControlChars.CrLf & _
                "Stanchezza, stitichezza. Sconsigliato a chi soffre di calcoli."
                TextBox1.Visible = True

            Case "Stramonio"
                ' Lines(5) opens with a warning and a colon, like Mughetto, so the warning takes
                ' the place of the uses.
                TextBox1.Text = "Nome scientifico: Datura stramonium" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene atropina e scopolamina: antispasmodico." & ControlChars.CrLf & _
                "Pianta molto velenosa: un tempo contro l'asma, oggi solo in medicinali."
                TextBox1.Visible = True

            Case "Tanaceto"
                ' Lines(5) joins a traditional use and a warning as two sentences.
                TextBox1.Text = "Nome scientifico: Tanacetum vulgare" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Vermifugo, antispasmodico." & ControlChars.CrLf & _
                "Usato nella tradizione contro i vermi intestinali. Tossico: solo su consiglio del medico."
                TextBox1.Visible = True

            Case "Tarassaco"
                ' Tarassaco lists "radice, foglie.", the same parts as Cicoria, Consolida and
                ' Romice's root. Parts text alone does not identify the plant.
                TextBox1.Text = "Nome scientifico: Taraxacum officinale" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: radice, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Depurativo, coleretico, diuretico, digestivo." & ControlChars.CrLf & _
                "Fegato affaticato, ritenzione idrica, stitichezza."
                TextBox1.Visible = True

            Case "Tiglio"
                ' Two species separated by a comma in the name line. The parts line "infiorescenze
                ' con brattea." is one item of three words.
                TextBox1.Text = "Nome scientifico: Tilia cordata, Tilia platyphyllos" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: infiorescenze con brattea." & ControlChars.CrLf & ControlChars.CrLf & _
                "Sedativo, antispasmodico, sudorifero." & ControlChars.CrLf & _
                "Insonnia, ansia, raffreddore, febbre."
                TextBox1.Visible = True

            Case "Timo"
                ' Timo and Serpillo both name Thymus species. They are selected only by their
                ' different labels.
                TextBox1.Text = "Nome scientifico: Thymus vulgaris" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antisettico, espettorante, antispasmodico, digestivo." & ControlChars.CrLf & _
                "Tosse, bronchite, mal di gola (gargarismi), digestione difficile."
                TextBox1.Visible = True

            Case "Tormentilla o Potentilla"
                ' This label joins "Tormentilla" and "Potentilla" with " o ", and the name line is
                ' "Potentilla erecta", so the second half of the label repeats the genus.
                TextBox1.Text = "Nome scientifico: Potentilla erecta" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ricca di tannini: astringente." & ControlChars.CrLf & _
                "Diarrea, gengiviti, gargarismi, emorroidi."
                TextBox1.Visible = True

            ' The label Trombone is a common name, while the name line reads "Narcissus
            ' pseudonarcissus". The match uses only the label.
            Case "Trombone"
                TextBox1.Text = "Nome scientifico: Narcissus pseudonarcissus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: bulbo, fiori." & ControlChars.CrLf & ControlChars.CrLf & _
                "Un tempo emetico e antispasmodico." & ControlChars.CrLf & _
                "Pianta velenosa, soprattutto il bulbo: non usare."
                TextBox1.Visible = True

            Case "Tuia"
                ' The parts line holds "rametti con foglie.", one item of three words, not two
                ' separate parts.
                TextBox1.Text = "Nome scientifico: Thuja occidentalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rametti con foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antivirale per uso esterno." & ControlChars.CrLf & _
                "Verruche, in tintura sulla pelle. Tossica se ingerita."
                TextBox1.Visible = True

            ' "Uva Spina" has a capital S while "Uva ursina" has a lowercase u. Each needs its own
            ' exact spelling in ComboBox1.
            Case "Uva Spina"
                TextBox1.Text = "Nome scientifico: Ribes uva-crispa" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: frutti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Rinfrescante, lassativa leggera, ricca di vitamina C." & ControlChars.CrLf & _
                "Stitichezza lieve, stanchezza."
                TextBox1.Visible = True

            Case "Uva ursina"
                ' Lines(5) limits the use and adds a caution, as two sentences on one line.
                TextBox1.Text = "Nome scientifico: Arctostaphylos uva-ursi" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contiene arbutina: antisettica delle vie urinarie." & ControlChars.CrLf & _
                "Cistite, per pochi giorni. Da evitare in gravidanza."
                TextBox1.Visible = True

            Case "Verbasco"
                ' The parts are "fiori, foglie.". Lines(4) and Lines(5) each list three items.
                TextBox1.Text = "Nome scientifico: Verbascum thapsus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fiori, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "Emolliente, espettorante, lenitivo." & ControlChars.CrLf & _
                "Tosse, raucedine, catarro."
                TextBox1.Visible = True

            Case "Verbena"
                ' The parts line holds "parte aerea fiorita.", the same text as Fumaria, Veronica
                ' and Viola del pensiero.
                TextBox1.Text = "Nome scientifico: Verbena officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea fiorita." & ControlChars.CrLf & ControlChars.CrLf & _
                "Sedativa leggera, digestiva, antinfiammatoria." & ControlChars.CrLf & _
                "Nervosismo, insonnia, digestione difficile; gargarismi."
                TextBox1.Visible = True

            ' The apostrophe in "Verga d'Oro" needs no escaping inside a Visual Basic string
            ' literal, since only a double quote does. The ComboBox1 entry must use the same
            ' apostrophe character.
            Case "Verga d'Oro"
                TextBox1.Text = "Nome scientifico: Solidago virgaurea" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: sommità fiorite." & ControlChars.CrLf & ControlChars.CrLf & _
                "Diuretica, antinfiammatoria delle vie urinarie." & ControlChars.CrLf & _
                "Cistite, calcoli urinari, ritenzione idrica."
                TextBox1.Visible = True

            Case "Veronica"
                ' Veronica lists three properties and three uses, so Lines(4) and Lines(5) are
                ' both plain comma lists.
                TextBox1.Text = "Nome scientifico: Veronica officinalis" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea fiorita." & ControlChars.CrLf & ControlChars.CrLf & _
                "Espettorante, digestiva, depurativa." & ControlChars.CrLf & _
                "Tosse, catarro, digestione lenta."
                TextBox1.Visible = True

            ' This label joins "Viburno" and "Pallone di Maggio" with " o ". The capital M in
            ' "Maggio" is part of the required spelling.
            Case "Viburno o Pallone di Maggio"
                TextBox1.Text = "Nome scientifico: Viburnum opulus" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: corteccia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Antispasmodico, sedativo." & ControlChars.CrLf & _
                "Crampi muscolari, dolori mestruali. Le bacche crude sono tossiche."
                TextBox1.Visible = True

            ' "Viola del pensiero" and "Viola Mammola" share their first word. The full label,
            ' including the case of the second word, decides which Case runs.
            Case "Viola del pensiero"
                TextBox1.Text = "Nome scientifico: Viola tricolor" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: parte aerea fiorita." & ControlChars.CrLf & ControlChars.CrLf & _
                "Depurativa, diuretica, antinfiammatoria per la pelle." & ControlChars.CrLf & _
                "Acne, eczemi, crosta lattea."
                TextBox1.Visible = True

            Case "Viola Mammola"
                ' The parts line lists three items, "fiori, foglie, radice.". Lines(5) ends with a
                ' caution about the root.
                TextBox1.Text = "Nome scientifico: Viola odorata" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: fiori, foglie, radice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Emolliente, espettorante." & ControlChars.CrLf & _
                "Tosse, catarro, raucedine. La radice a dosi elevate provoca vomito."
                TextBox1.Visible = True

            Case "Vischio"
                TextBox1.Text = "Nome scientifico: Viscum album" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie, rametti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Ipotensivo." & ControlChars.CrLf & _
                "Pressione alta, solo su consiglio del medico. Le bacche sono velenose."
                TextBox1.Visible = True

            Case "Vitalba"
                ' Lines(4) is a single caution sentence rather than a list of properties, and
                ' Lines(5) splits eating and skin use with a semicolon.
                TextBox1.Text = "Nome scientifico: Clematis vitalba" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: germogli, foglie." & ControlChars.CrLf & ControlChars.CrLf & _
                "La pianta fresca è irritante e vescicante." & ControlChars.CrLf & _
                "I germogli cotti si mangiano; le foglie erano usate sulla pelle per i dolori reumatici."
                TextBox1.Visible = True

            Case "Vite"
                ' The parts line is "foglie rosse, frutti, semi.", three items, the first made of
                ' two words.
                TextBox1.Text = "Nome scientifico: Vitis vinifera" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: foglie rosse, frutti, semi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Le foglie rosse proteggono le vene; i semi sono antiossidanti." & ControlChars.CrLf & _
                "Varici, gambe pesanti, fragilità capillare."
                TextBox1.Visible = True

            ' Zenzero is the last Case. A new plant may go anywhere among the Cases, since
            ' matching does not depend on order, though keeping the alphabetical run makes a label
            ' easier to find.
            Case "Zenzero"
                TextBox1.Text = "Nome scientifico: Zingiber officinale" & ControlChars.CrLf & ControlChars.CrLf & _
                "Parti usate: rizoma." & ControlChars.CrLf & ControlChars.CrLf & _
                "Contro la nausea, digestivo, antinfiammatorio, riscaldante." & ControlChars.CrLf & _
                "Mal d'auto o di mare, nausea, digestione lenta, raffreddore."
                ' This assignment ends the last branch. Every matched label, from Abete to
                ' Zenzero, replaces the text and shows the box in the same handler call.
                TextBox1.Visible = True
        End Select
    End Sub

End Class
