Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every SelectedIndexChanged of ComboBox2, whether the user picks an entry or code
    ''' sets SelectedIndex or SelectedItem. The body only reads the selection and overwrites
    ''' TextBox2, so a repeated call shows the same text again.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' SelectedItem is an Object and each Case compares it with a String. That comparison is
        ' late-bound, so it compiles only with Option Strict Off. With Option Compare Binary, the
        ' default, a label matches only when every character and its case equal the item's text.
        ' There is no Case Else. If nothing is selected, or the item matches no label, TextBox2
        ' keeps the text of the previous selection.
        Select Case ComboBox2.SelectedItem

            ' Each label must be spelled exactly like its ComboBox2 entry, accents included
            ' ("Acidità", not "Acidita"). All labels are distinct, so the order of the cases has
            ' no effect on which branch runs. A second Case with an existing label would never be
            ' reached.
            Case "Acidità gastrica"
                ' Layout used by every recipe: heading, two CrLf (one blank line), preparation
                ' line, one CrLf per ingredient, dose line. Three CrLf (two blank lines) come
                ' before the next preparation. A bare LF does not start a new line in a Windows
                ' Forms TextBox, which is why ControlChars.CrLf is used throughout. The breaks
                ' show only when TextBox2 is multiline. Here the mixture is 30+30+20+20 = 100 g,
                ' of which 5 spoonfuls go into one litre.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 10 minuti, 5 cucchiai della miscela composta da:" & ControlChars.CrLf & _
                "gr.30   Arcangelica radice" & ControlChars.CrLf & _
                "gr.30   Valeriana radice" & ControlChars.CrLf & _
                "gr.20   Rabarbaro radice" & ControlChars.CrLf & _
                "gr.20   Arancio foglie" & ControlChars.CrLf & _
                "Un piccolo bicchiere prima dei pasti."

            ' Neither this handler nor any branch touches PictureBox14 or ComboBox1, so picking a
            ' remedy leaves the plant photo as it was. The two lists are matched separately, and a
            ' plant shown in ComboBox1 need not appear in any recipe here, nor the reverse. Acne's
            ' text holds 22 CrLf, which gives 23 lines before any wrapping. The two compress
            ' paragraphs are each one long line, so how they show depends on the WordWrap setting
            ' of TextBox2.
            Case "Acne"
                ' Three preparations separated by triple CrLf. Inside the compress section the two
                ' paragraphs are split by a double CrLf, one blank line. Decoction: 40+40+30+30 =
                ' 140 g, 6 spoonfuls per litre. Infusion: 50+20 = 70 g in one litre. Compress: 15
                ' g of root in 100 ml. Literals joined with & but no CrLf run on in one line, so
                ' any space between sentences must sit inside the literals.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 20 minuti, 6 cucchiai della miscela composta da:" & ControlChars.CrLf & _
                "gr.40   Bardana radice" & ControlChars.CrLf & _
                "gr.40   Gramigna radice" & ControlChars.CrLf & _
                "gr.30   Ortica foglie" & ControlChars.CrLf & _
                "gr.30   Salvia foglie" & ControlChars.CrLf & _
                "Un bicchiere al mattino." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Lasciare in infusione per 10 minuti in un litro d'acqua bollente." & ControlChars.CrLf & _
                "gr.50   Viola del pensiero" & ControlChars.CrLf & _
                "gr.20   Achillea" & ControlChars.CrLf & _
                "Una tazza al mattino a digiuno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Impacchi:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Far bollire per 2-3 minuti gr.15 di radice di Bardana in ml.100 d'acqua e lasciare infondere per 10 minuti, filtrare. Applicare sulla parte interessata una garza " & _
                "imbevuta del decotto per circa 30 minuti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Applicare sulla pelle affetta da acne, per 30 min. fette di pomodoro e poi risciacquare con acqua corrente, il giorno successivo applicare foglie di acetosella schiacciate. " & _
                "Ripetere il trattamento per qualche giorno."


            ' Nothing in this handler parses the recipe strings. Quantities, units and herb names
            ' are free text that is only displayed, so a change to any literal affects what the
            ' user reads and nothing else. Aerofagia gives 8 CrLf, 9 lines. Valeriana is the
            ' largest part, 40 of the 130 g, about 31% of the mixture.
            Case "Aerofagia"
                ' Mixture of 30+20+40+20+20 = 130 g, of which 2 spoonfuls go into one litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire 2 cucchiai della miscela composta da:" & ControlChars.CrLf & _
                "gr.30   Finocchio semi" & ControlChars.CrLf & _
                "gr.20   Rosmarino foglie" & ControlChars.CrLf & _
                "gr.40   Valeriana radice" & ControlChars.CrLf & _
                "gr.20   Timo" & ControlChars.CrLf & _
                "gr.20   Anice verde semi" & ControlChars.CrLf & _
                "Un bicchiere tiepido dopo i pasti."


            ' Apostrophes such as the one in d'acqua are ordinary characters inside a VB string
            ' literal and need no escaping. Only a double quote would have to be written twice.
            ' The two Afta infusions share their first ingredient line but are separate literals,
            ' so editing one leaves the other unchanged. The text holds 19 CrLf, 20 lines. Three
            ' cycles of 20 days amount to 60 days of tisane.
            Case "Afta"
                ' Both infusions list 70+90+90 = 250 g with no spoon count, so the whole amount
                ' goes into one litre. The closing advice follows two blank lines like a third
                ' preparation but has no heading.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire:" & ControlChars.CrLf & _
                "gr.70   Timo serpillo" & ControlChars.CrLf & _
                "gr.90   Salvia foglie" & ControlChars.CrLf & _
                "gr.90   Menta foglie" & ControlChars.CrLf & _
                "Usare per sciacqui e gargarismi." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire:" & ControlChars.CrLf & _
                "gr.70   Timo serpillo" & ControlChars.CrLf & _
                "gr.90   Achillea" & ControlChars.CrLf & _
                "gr.90   Malva" & ControlChars.CrLf & _
                "Usare per sciacqui e gargarismi." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "E' utile bere una tisana, mattino e sera, mettendo in infusione per 4 minuti, in una tazza d'acqua bollente, un cucchiaino di parti uguali di timo e malva." & ControlChars.CrLf & _
                "Fare 3 cicli di 20 giorni alternati a 3 di riposo."

            ' This label sits before "Albuminuria", out of alphabetical order. Matching goes by
            ' text, not position, so this has no effect.
            Case "Alopecia"
                ' No heading. The two paragraphs are split by three CrLf. The second repeats the
                ' "Forfora" text without its final period. The two are separate literals and
                ' change independently. The deeper indent of the continuation line is only source
                ' layout.
                TextBox2.Text = "Si può lavare la zona interessata con una soluzione ottenuta versando in acqua bollente qualche grammo di capolini di Centaurea minore." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                                "Si può massaggiare la zona interessata utilizzando una tintura ottenuta diluendo in acqua distillata qualche grammo di linfa di Betulla e alcool a 90°"

            ' In every recipe the last ingredient line ends with CrLf and the dose line ends the
            ' string without one. Adding a herb therefore means adding one literal with its own
            ' CrLf, placed before the dose line. Here five ingredient lines give 8 CrLf and 9
            ' displayed lines, with 80 g per litre.
            Case "Albuminuria"
                ' 10+10+20+20+20 = 80 g, boiled whole in one litre.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 5 minuti:" & ControlChars.CrLf & _
                "gr.10   Granoturco barbe" & ControlChars.CrLf & _
                "gr.10   Ginestra fiori" & ControlChars.CrLf & _
                "gr.20   Parietaria foglie" & ControlChars.CrLf & _
                "gr.20   Gramigna" & ControlChars.CrLf & _
                "gr.20   Frassino" & ControlChars.CrLf & _
                "Un bicchiere al mattino e uno alla sera."


            ' Camomilla makes up 100 of the 140 g, about 71% of the decoction. There are 8 CrLf
            ' and 9 lines in all. As in most recipes, the heading is followed by two CrLf, so a
            ' blank line separates it from the preparation line.
            Case "Amenorrea"
                ' 20+10+100+10 = 140 g. After "gr.100" the text has one space instead of three, so
                ' quantity and name stay apart by at least one space.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 10 minuti:" & ControlChars.CrLf & _
                "gr.20   Ruta" & ControlChars.CrLf & _
                "gr.10   Prezzemolo semi" & ControlChars.CrLf & _
                "gr.100 Camomilla fiori" & ControlChars.CrLf & _
                "gr.10   Menta foglie" & ControlChars.CrLf & _
                "Bere un bicchierino da liquore prima dei pasti."

            ' Without a heading, the first line of TextBox2 is the preparation sentence itself,
            ' and the text has 5 CrLf and 6 lines. Centaurea and Genziana together weigh 40 of the
            ' 55 g, about 73% of what goes into the litre of wine.
            Case "Anemia"
                ' No heading line; the text starts straight with the maceration. 20+20+10+5 = 55 g
                ' per litre of wine, for 6 to 8 days.
                TextBox2.Text = "In 1 litro di vino bianco corposo far macerare per 6 - 8 giorni:" & ControlChars.CrLf & _
                "gr.20   Centaurea minore" & ControlChars.CrLf & _
                "gr.20   Genziana radice" & ControlChars.CrLf & _
                "gr.10   Rosmarino" & ControlChars.CrLf & _
                "gr.5   Salvia" & ControlChars.CrLf & _
                "Un bicchierino da liquore prima dei pasti."

            ' The infusion is taken three times a day for a 3-week cycle, so 3 × 21 = 63 cups. The
            ' decoction dose is one glass before bed plus two more, three glasses a day out of the
            ' litre. The two sections are kept apart by three CrLf, two blank lines.
            Case "Ansia"
                ' Two preparations. Infusion: 20+20+20 = 60 g, one spoonful per cup. Decoction:
                ' 50+30+10+10+10 = 110 g, 5 spoonfuls per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In una tazza d'acqua bollente, lasciare in infusione per 5 minuti un cucchiaio della miscela di:" & ControlChars.CrLf & _
                "gr.20   Biancospino fiori" & ControlChars.CrLf & _
                "gr.20   Arancio fiori" & ControlChars.CrLf & _
                "gr.20   Tiglio fiori" & ControlChars.CrLf & _
                "Filtrare e dolcificare con miele. Bere una tazzina al mattino, una al pomeriggio e alla sera prima del sonno." & ControlChars.CrLf & _
                "Fare un ciclo di 3 settimane." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 5 minuti, 5 cucchiai della miscela composta da:" & ControlChars.CrLf & _
                "gr.50   Valeriana radice" & ControlChars.CrLf & _
                "gr.30   Passiflora" & ControlChars.CrLf & _
                "gr.10   Camomilla fiori" & ControlChars.CrLf & _
                "gr.10   Melissa foglie" & ControlChars.CrLf & _
                "gr.10   Menta foglie" & ControlChars.CrLf & _
                "Un bicchiere prima di coricarsi altri due lontano dai pasti."

            ' The heading reads Decotto while the preparation line describes an infusion in half a
            ' litre. Both are plain text and nothing checks them against each other. Three
            ' spoonfuls in 500 ml equal six per litre.
            Case "Antinfiammatorio"
                ' 20+15+15+10 = 60 g, three spoonfuls in half a litre. The dose line holds a
                ' typographic apostrophe (’), shown as typed.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In mezzo litro di acqua mettere in infusione tre cucchiai della miscela di:" & ControlChars.CrLf & _
                "gr.20   Salvia foglie" & ControlChars.CrLf & _
                "gr.15   Camomilla fiori" & ControlChars.CrLf & _
                "gr.15   Malva fiori" & ControlChars.CrLf & _
                "gr.10   Bistorta rizoma" & ControlChars.CrLf & _
                "Quotidianamente fino a scomparsa dell’infiammazione."

            ' The decoction puts 30 g into 500 ml, which is 60 g per litre. The oil macerate holds
            ' about 43 g of herbs for every 100 g of oil (130 of 300). Three infusion cycles of 3
            ' weeks amount to 63 days of use. Each of the three sections keeps the heading, blank
            ' line, ingredients and dose layout.
            Case "Artrite"
                ' Three preparations. Infusion: 4 × 50 = 200 g, one spoonful per cup. Decoction:
                ' 30 g of a 40+30+40+30+20+10 = 170 g mixture in 500 ml. Oil macerate:
                ' 20+20+20+30+40 = 130 g of herbs in 300 g of oil, for 30 days.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In una tazza d'acqua bollente, lasciare in infusione per 5 minuti un cucchiaio della miscela di:" & ControlChars.CrLf & _
                "gr.50   Tiglio fiori" & ControlChars.CrLf & _
                "gr.50   Melissa foglie" & ControlChars.CrLf & _
                "gr.50   Timo foglie" & ControlChars.CrLf & _
                "gr.50   Verbena foglie" & ControlChars.CrLf & _
                "Bere una tazzina alla mattina e una prima del sonno per 3 cicli di cura di 3 settimane e 4 giorni di riposo." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Bollire per 10 minuti in ml.500 d'acqua gr30 della miscela di:" & ControlChars.CrLf & _
                "gr.40   Frassino foglie" & ControlChars.CrLf & _
                "gr.30   Betulla foglie" & ControlChars.CrLf & _
                "gr.40   Olmaria sommità" & ControlChars.CrLf & _
                "gr.30   Borragine fiori" & ControlChars.CrLf & _
                "gr.20   Carciofo foglie" & ControlChars.CrLf & _
                "gr.10   Arnica fiori" & ControlChars.CrLf & _
                "Bere 2 tazze al giorno lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Oleolito:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Macerare in gr.300 d'olio per 30 giorni ed esponendo al sole:" & ControlChars.CrLf & _
                "gr.20   Ruta foglie" & ControlChars.CrLf & _
                "gr.20   Ginepro bacche" & ControlChars.CrLf & _
                "gr.20   Canfora" & ControlChars.CrLf & _
                "gr.30   Arnica fiori" & ControlChars.CrLf & _
                "gr.40   Olmaria" & ControlChars.CrLf & _
                "Usare per massaggiare le parti interessate."


            ' Every herb weighs 5 g, so each is one eighth, 12.5%, of the 40 g mixture. Eight
            ' ingredient lines give 11 CrLf and 12 lines. No volume of water is stated, so the
            ' text gives no concentration.
            Case "Artrosi"
                ' Eight herbs at 5 g each, 40 g in all. They soak cold, boil 5 minutes, then steep
                ' 15 more.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In acqua fredda per alcune ore mettere le erbe sotto elencate, portare all'ebollizione per 5 minuti, lasciare infondere ancora per 15 minuti:" & ControlChars.CrLf & _
                "gr.5   Bardana radice" & ControlChars.CrLf & _
                "gr.5   Primula fiori" & ControlChars.CrLf & _
                "gr.5   Frassino foglie" & ControlChars.CrLf & _
                "gr.5   Equiseto rami" & ControlChars.CrLf & _
                "gr.5   Valeriana radici" & ControlChars.CrLf & _
                "gr.5   Olmaria sommità" & ControlChars.CrLf & _
                "gr.5   Arnica fiori" & ControlChars.CrLf & _
                "gr.5   Betulla foglie" & ControlChars.CrLf & _
                "1 bicchiere prima dei pasti."

            ' Boiling the litre down to 500 ml leaves the 100 g of bark and root in half the
            ' volume. That is the strength of 200 g per litre. The text has 5 CrLf and shows 6
            ' lines.
            Case "Ascariosi"
                ' 50+50 = 100 g. One litre is soaked 24 hours, then boiled down to 500 ml.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua fredda macerare per 24 ore, poi far bollire fino ad ottenere ml.500:" & ControlChars.CrLf & _
                "gr.50   Melograno corteccia" & ControlChars.CrLf & _
                "gr.50   Melograno radice" & ControlChars.CrLf & _
                "Dopo una giornata di digiuno bere almeno ml.400 del liquido e dopo un'ora altri ml.400. Dopo un'ora prendere una purga."

            ' Both headed sections read Infuso. The flour gives 100 g in 500 ml, 200 g per litre,
            ' and the figs 50 g in 200 ml of milk, 250 g per litre. The text holds 14 CrLf and
            ' shows 15 lines.
            Case "Ascesso"
                ' 100 g of flour in 500 ml, then 50 g of figs in 200 ml of milk. The third
                ' paragraph, after two blank lines, has no heading.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Bollire per 5 minuti in ml.500 d'acqua:" & ControlChars.CrLf & _
                "gr.100   Farina di semi di lino" & ControlChars.CrLf & _
                "Applicare ben caldo sulla parte interessata." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Cuocere in ml.200 di latte sino ad ottenere una specie di burro:" & ControlChars.CrLf & _
                "gr.50   Fichi secchi" & ControlChars.CrLf & _
                "Applicare sulla parte interessata." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Applicare mezzo pomodoro e lasciare agire per 12 ore, fasciando la parte."

            ' At 10 g per litre, the first mixture of 110 g is enough for 11 litres of infusion
            ' and the second, of 150 g, for 15 litres. The garlic note gives half a glass three
            ' times a day, one and a half glasses in all.
            Case "Asma"
                ' Four paragraphs: two headed infusions, then two unheaded notes split by a single
                ' blank line. Both mixtures steep at 10 g per litre. The first totals
                ' 30+30+10+20+20 = 110 g, the second 20+30+30+30+40 = 150 g.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente infondere gr.10 della miscela di:" & ControlChars.CrLf & _
                "gr.30   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.30   Issopo pianta" & ControlChars.CrLf & _
                "gr.10   Biancospino fiori" & ControlChars.CrLf & _
                "gr.20   Menta foglie" & ControlChars.CrLf & _
                "gr.20   Melissa foglie" & ControlChars.CrLf & _
                "Bere 3 tazzine al giorno lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente infondere gr.10 della miscela di:" & ControlChars.CrLf & _
                "gr.20   Biancospino fiori" & ControlChars.CrLf & _
                "gr.30   Veronica pianta" & ControlChars.CrLf & _
                "gr.30   Alloro bacche" & ControlChars.CrLf & _
                "gr.30   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.40   Menta foglie" & ControlChars.CrLf & _
                "Bere 3 tazzine al giorno lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può utilizzare un infuso di aglio, spremendo 3 spicchi di aglio e mescolando il succo che si ottiene con del limone. Si può prendere mezzo bicchiere di questo infuso sia caldo che freddo per 3 volte al giorno." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può bere una tazza al mattino e una la sera di un infuso ottenuto versando dell'acqua bollente su qualche grammo di semi di Cardo Mariano"

            ' This branch assigns one literal with no concatenation, so there are no separators or
            ' section breaks to keep in step. With WordWrap off, the whole sentence would sit on a
            ' single row of TextBox2.
            Case "Avitaminosi"
                ' A single line with no CrLf. Like every branch it replaces the whole previous
                ' text.
                TextBox2.Text = "Bere un succo preparato tritando o frullando una carota e aggiungendo olio e il succo di un limone."


            ' The text holds 22 CrLf and shows 23 lines. The two headed sections use different
            ' units, pieces in the first and grams in the second, because each line is free text.
            ' The character after n in the piece counts is non-ASCII and shows correctly only when
            ' the source file is read in the encoding it was saved in.
            Case "Bronchite"
                ' The first infusion counts pieces (n°), not grams: 2+2+3 = 7 in one cup.
                ' Decoction: 20+30+10+30+30+30+30 = 180 g, 3 spoonfuls per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In una tazza d'acqua bollente infondere per 4 minuti:" & ControlChars.CrLf & _
                "n°2   Eucalipto foglie" & ControlChars.CrLf & _
                "n°2   Pino gemme" & ControlChars.CrLf & _
                "n°3   Issopo foglie" & ControlChars.CrLf & _
                "Bere 2 tazze al giorno mattino e sera." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua far bollire per 7-8 minuti 3 cucchiai della miscela di:" & ControlChars.CrLf & _
                "gr.20   Viola silvatica fiori" & ControlChars.CrLf & _
                "gr.30   Salvia foglie" & ControlChars.CrLf & _
                "gr.10   Ruta foglie" & ControlChars.CrLf & _
                "gr.30   Parietaria" & ControlChars.CrLf & _
                "gr.30   Menta" & ControlChars.CrLf & _
                "gr.30   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.30   Timo" & ControlChars.CrLf & _
                "Bere 3 tazze calde, di cui una prima del sonno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si possono prendere due tazze al giorno di un infuso ottenuto versando acqua bollente su qualche grammo di fiori secchi di Cardiaca, lasciando riposare per qualche minuto."

            ' The slash and the spaces in this label are part of the text and must match the
            ' ComboBox2 entry exactly.
            Case "Calcoli biliari e/o urinari"
                ' 30 × 4 + 20 × 3 = 180 g, of which 2 spoonfuls go into one litre.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua far bollire per 10 minuti 2 cucchiai della miscela di:" & ControlChars.CrLf & _
                "gr.30   Parietaria pianta" & ControlChars.CrLf & _
                "gr.30   Ortica foglie" & ControlChars.CrLf & _
                "gr.30   Tarassaco radice" & ControlChars.CrLf & _
                "gr.30   Finocchio semi" & ControlChars.CrLf & _
                "gr.20   Sambuco fiori" & ControlChars.CrLf & _
                "gr.20   Erica foglie" & ControlChars.CrLf & _
                "gr.20   Betulla foglie" & ControlChars.CrLf & _
                "Bere 3-4 bicchieri al giorno lontano dai pasti."

            ' The text has 6 CrLf and shows 7 lines. The last paragraph is one line built from two
            ' literals. The ointment quantities are written inside a sentence, not as a padded
            ' ingredient list.
            Case "Calli"
                ' 100 g of garlic to 10 g of salicylic acid, a 10:1 ratio. The second paragraph is
                ' two literals joined without CrLf. The leading space in " Dopo" keeps its
                ' sentences apart on one line.
                TextBox2.Text = "Pomata:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In un mortaio pestare aglio, gr.100, e acido salicilico, gr.10, poi amalgamare con olio caldo fino ad ottenere una densa pomata." & ControlChars.CrLf & _
                "Applicare sul callo fasciando con una pezzuola di tela e tenere per tutta la notte, ripetere il trattamento sino al distacco del callo." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Applicare sul callo il lattice del fico acerbo ripetute volte fasciando con garza." & _
                " Dopo qualche giorno fare un bagno caldo per staccare il callo, se non si stacca ripetere il trattamento."

            ' The decoction takes 6 spoonfuls per litre, against 4 to 5 for the infusion, so it is
            ' 1.2 to 1.5 times as strong. Both sections list the same herbs but are separate
            ' literals, and an edit must be made in each of them.
            Case "Catarro"
                ' Both preparations use the same 4 × 30 = 120 g list. The decoction takes 6
                ' spoonfuls per litre, the infusion 4 to 5. Spaces inside literals, like the
                ' double one before "6 cucchiai", are shown as typed.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua far bollire per 7-8 minuti  6 cucchiai della miscela di:" & ControlChars.CrLf & _
                "gr.30   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.30   Salvia foglie" & ControlChars.CrLf & _
                "gr.30   Timo" & ControlChars.CrLf & _
                "gr.30   Salvia" & ControlChars.CrLf & _
                "bere 3 tazze calde al giorno lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Mettere in infusione in 1 litro d'acqua 4-5 cucchiai della miscela di:" & ControlChars.CrLf & _
                "gr.30   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.30   Salvia foglie" & ControlChars.CrLf & _
                "gr.30   Timo" & ControlChars.CrLf & _
                "gr.30   Salvia" & ControlChars.CrLf & _
                "Bere 7-8 tazzine calde nel corso della giornata." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si possono bere tre tazze al giorno di un infuso ottenuto versando qualche grammo di foglie secche di Arnica in acqua bollente, dopo averlo lasciato riposare per qualche minuto."

            ' Maggiorana is one third of the first mixture (200 of 600 g) and Citronella half of
            ' the second (200 of 400 g). The text ends with two unheaded notes, so four paragraphs
            ' follow one another on screen.
            Case "Cattiva digestione"
                ' First mixture 100+200+100+100+100 = 600 g, second 100+200+100 = 400 g, both at 5
                ' spoonfuls per litre. The last two notes are split by one blank line, not two.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente lasciare in infusione per 10 minuti 5 cucchiai della miscela di:" & ControlChars.CrLf & _
                "gr.100   Erica fiori" & ControlChars.CrLf & _
                "gr.200   Maggiorana" & ControlChars.CrLf & _
                "gr.100   Rosa boccioli" & ControlChars.CrLf & _
                "gr.100   Timo foglie" & ControlChars.CrLf & _
                "gr.100   Melissa" & ControlChars.CrLf & _
                "Bere qualche tazza al giorno un'ora dopo i pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente lasciare in infusione per 10 minuti 5 cucchiai della miscela di:" & ControlChars.CrLf & _
                "gr.100   Alloro foglie" & ControlChars.CrLf & _
                "gr.200   Citronella" & ControlChars.CrLf & _
                "gr.100   Coriandolo" & ControlChars.CrLf & _
                "Bere qualche tazza al giorno subito dopo i pasti." & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente e lasciare in infusione per 10 minuti, la scorza di un limone e dolcificare con miele. Bere lentamente, 10-15 minuti dopo i pasti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si prende una tazza di infuso dopo i pasti, fatto versando dell'acqua bollente su qualche grammo di foglie di alloro secche, lasciando riposare il tutto per qualche minuto."

            ' At 15 to 20 g per litre, the 120 g decoction mixture makes 8 to 6 litres. The
            ' massage oil holds herbs and oil in a 1:5 ratio, 40 g to 200 g. The text has four
            ' sections: three headed and one final unheaded note.
            Case "Cellulite"
                ' The decoction takes 15 to 20 g of a 30+30+30+20+10 = 120 g mixture per litre.
                ' The massage oil holds 20+20 = 40 g of herbs in 200 g of oil. The final note is
                ' two literals on one line, kept apart by the trailing space after "finocchio.".
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua far bollire per 10 minuti gr.15-20 della miscela di:" & ControlChars.CrLf & _
                "gr.30   Asparago radice" & ControlChars.CrLf & _
                "gr.30   Romice radice" & ControlChars.CrLf & _
                "gr.30   Frassino foglie" & ControlChars.CrLf & _
                "gr.20   Frangola corteccia" & ControlChars.CrLf & _
                "gr.10   Cuscuta foglie" & ControlChars.CrLf & _
                "Bere 3 bicchieri al giorno lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Poltiglia:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In poca acqua far bollire fino a morbidezza alcune castagne d'India sbucciate e quindi spappolarle nella stessa acqua per ottenere una poltiglia morbida ed omogenea." & ControlChars.CrLf & _
                "Applicare per un'ora sulla parte cellulitica, una volta al giorno. Lavare con spugna imbevuta d'acqua fredda." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Massaggio:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In gr. 200 di olio molto caldo mettere:" & ControlChars.CrLf & _
                "gr.20   Hamamelis foglie" & ControlChars.CrLf & _
                "gr.20   Quercia corteccia" & ControlChars.CrLf & _
                "Fare un energico massaggio sulla zona interesata e dopo spugnature d'acqua molto calda alternate ad altre di acqua molto fredda." & ControlChars.CrLf & ControlChars.CrLf & _
                "Preparare un miscuglio con uguale quantità delle seguenti erbe: semi di anice, fragola foglie, timo serpillo fiori o foglie, semi di finocchio. " & _
                "Mettere in infusione in una tazza d'acqua bollente per tre minuti, mezzo cucchiaino da caffè del miscuglio di erbe. Filtrare e bere una volta al giorno lontano dai pasti o mezz'ora prima del sonno."


            ' The decoction uses 10 g of its 120 g mixture per litre, so the mixture is enough for
            ' 12 litres. The tisana puts all 75 g into one litre. The two final notes have no
            ' heading and are split by one blank line, not two.
            Case "Cistite"
                ' Tisana: 3 × 25 = 75 g per litre. Decoction: 10 g of a 35+25+20+20+20 = 120 g
                ' mixture per litre.
                TextBox2.Text = "Tisana:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 5 minuti:" & ControlChars.CrLf & _
                "gr.25   Pilosella" & ControlChars.CrLf & _
                "gr.25   Granoturco barbe" & ControlChars.CrLf & _
                "gr.25   Brugo fiori" & ControlChars.CrLf & _
                "Bere più bicchieri durante il giorno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua far bollire per 10 minuti gr.10 della miscela di:" & ControlChars.CrLf & _
                "gr.35   Uva ursina" & ControlChars.CrLf & _
                "gr.25   Betulla foglie" & ControlChars.CrLf & _
                "gr.20   Pino gemme" & ControlChars.CrLf & _
                "gr.20   Abete gemme" & ControlChars.CrLf & _
                "gr.20   Ginepro bacche" & ControlChars.CrLf & _
                "Bere 3-4 bicchieri al giorno lontano dai pasti.(non usare in gravidanza perché può provocare contrazioni uterine)." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua bollire per 5 minuti una pugno di Alburno di tiglio (sono sufficienti dei rametti giovani, finemente sminuzzati). A fine bollitura aggiungere un cucchiaio della miscela di erbe formata in parti uguali di: Timo, Malva, Salvia." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può prendere per 3 volte al giorno un infuso ottenuto facendo bollire qualche grammo di foglie secche di betulla in acqua."

            ' Here volumes appear as 250 ml. instead of the ml.250 form used in other recipes.
            ' Nothing reads the units, so either form only changes what is shown. The soy extract
            ' is meant to be used up in one day. The prune note sets 12 prunes per day.
            Case "Colesterolo"
                ' Quantities switch to spoonfuls ("cuc."): 2 in 250 ml, then 4 × 1 in one litre.
                ' The soy extract is 150 g per litre, soaked for 15 days.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 250 ml. d'acqua bollire per 1 minuto:" & ControlChars.CrLf & _
                "2 cuc.   Rosmarino foglie" & ControlChars.CrLf & _
                "Bere prima o dopo i pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Tisana:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 2 minuti e lasciare riposare per 10 minuti:" & ControlChars.CrLf & _
                "1 cuc.   Carciofo foglie" & ControlChars.CrLf & _
                "1 cuc.   Tarassaco" & ControlChars.CrLf & _
                "1 cuc.   Parietaria" & ControlChars.CrLf & _
                "1 cuc.   Menta" & ControlChars.CrLf & _
                "Bere 2 tazzine lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Estratto acquoso di gr.150 di semi di soia tritati a macerare in 1 litro d'acqua per 15  giorni, filtrare e consumare nella giornata." & ControlChars.CrLf & ControlChars.CrLf & _
                "Il consumo di carciofi e melanzane, abbassa il tasso di colesterolo perchè nella buccia del carciofo è contenuta la cinarina e una sostanza simile è presente nella buccia della melanzana. Anche il consumo di prugne, 12 prugne secche al giorno, abbassa il contenuto di colesterolo, per la presenza della pectina."


            ' The dose is two spoonfuls twice a day, four spoonfuls of liquid out of the 500 ml
            ' batch. Each of the first three herbs is 20 of 90 g, about 22%.
            Case "Colite"
                ' 20+20+20+30 = 90 g mixture, one spoonful in 500 ml.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 500 ml. d'acqua bollire per 20 minuti un cucchiaio di:" & ControlChars.CrLf & _
                "gr.20   Cardo santo" & ControlChars.CrLf & _
                "gr.20   Calamo" & ControlChars.CrLf & _
                "gr.20   Trifoglio" & ControlChars.CrLf & _
                "gr.30   Angelica radice" & ControlChars.CrLf & _
                "Prendere due cucchiai due volte al giorno."

            ' The sections here are split by a single blank line (two CrLf) rather than two. The
            ' text has 8 CrLf and shows 9 lines. The main infusion is 30 g in 250 ml, 120 g per
            ' litre, and the allergic variant about 14 g per litre.
            Case "Congiuntivite"
                ' 3 × 10 = 30 g in 250 ml. The allergic variant uses 5 g in 350 cc.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.250 d'acqua bollente lasciare in infusione per 15 minuti:" & ControlChars.CrLf & _
                "gr.10   Fiordaliso fiori" & ControlChars.CrLf & _
                "gr.10   Meliloto fiori" & ControlChars.CrLf & _
                "gr.10   Piantaggine foglie" & ControlChars.CrLf & _
                "Filtrare e usare per lavaggi durante il giorno e la sera prima  di coricarsi." & ControlChars.CrLf & ControlChars.CrLf & _
                "Nelle congiuntiviti allergiche: Bollire per 5 minuti, cc.350  d'acqua con gr.5  di sommità fiorite di Elicriso, filtrare ed applicare tiepido, con una garza sugli occhi."

            ' The Arnica compress uses 15 g per litre of water. The second paragraph lists the
            ' same nine herbs at the same 20 g per litre of 60° alcohol as the Laringite recipe.
            ' They are separate literals, so changing one leaves the other as it is.
            Case "Contusioni"
                ' No heading or ingredient list, only two paragraphs. The alcohol macerate is 9
                ' herbs × 20 g = 180 g per litre.
                TextBox2.Text = "Se la pelle non viene intaccata usare un infuso di fiori di Arnica. Erbe adatte: foglie di Cavolo, Bardana, Calendola, Arnica. Arnica gr.15 in un litro d'acqua e fare impacchi con questa soluzione." & ControlChars.CrLf & ControlChars.CrLf & _
                "Se la pelle è stata lacerata usare invece l'Issopo, mettere a macerare in un litro di alcole a 60°  gr.20 di ciascuna delle seguenti erbe: Issopo, Iperico, Lavanda, Melissa, Menta, Origano, Rosmarino, Salvia, Timo. Fare impacchi sulla ferita."

            ' The text holds 30 CrLf and shows 31 lines, more than TextBox2 may show without
            ' scrolling at its designed size. TextBox2's MaxLength does not limit text assigned
            ' through Text in code, so long recipes like this one reach the box in full.
            ' Tormentilla is 30 of 130 g, about 23% of the tisana.
            Case "Diarrea"
                ' Six paragraphs. Tisana: 30+20+30+20+30 = 130 g, one spoonful in 250 ml.
                ' Decoction: 50+50 = 100 g per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In una tazza d'acqua far bollire per 3 minuti:" & ControlChars.CrLf & _
                "1 cuc.no   Alchemilla corteccia" & ControlChars.CrLf & _
                "Bere 3 volte al giorno lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Tisana:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.250 bollire per qualche minuto e lasciare in  infusione per 30 minuti un cucchiaio della miscela di:" & ControlChars.CrLf & _
                "gr.30   Tormentilla" & ControlChars.CrLf & _
                "gr.20   Malva" & ControlChars.CrLf & _
                "gr.30   Altea" & ControlChars.CrLf & _
                "gr.20   Timo" & ControlChars.CrLf & _
                "gr.30   Menta" & ControlChars.CrLf & _
                "Bere 4 tazze al giorno lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Bollire in 1 litro d'acqua e lasciare a fuoco lento per 3 minuti:" & ControlChars.CrLf & _
                "gr.50   Tormentilla rizoma" & ControlChars.CrLf & _
                "gr.50   Timo" & ControlChars.CrLf & _
                "Bere tiepido al mattino e alla sera." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può prendere una tazza tre volte al giorno di un infuso preparato facendo bollire qualche grammo di fiori secchi di Cardiaca." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si possono prendere tre tazze al giorno di un infuso preparato facendo bollire per pochi minuti qualche grammo di foglie di castagno in acqua." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può prendere una tazza tre volte al giorno di un infuso preparato versando qualche grammo di capolini fioriti di Centaurea Minore in acqua bollente."

            ' The mixture is taken by the teaspoon when needed, 1 to 2 at a time, not by the cup.
            ' With no line breaks, the whole recipe shows as one paragraph whose wrapping depends
            ' on the width of TextBox2.
            Case "Disintossicante dal tabacco"
                ' The four literals have no CrLf between them, so the text is one paragraph. The
                ' trailing spaces inside them separate the sentences. Mixture: 25+10+10+10+15 = 70
                ' g per litre.
                TextBox2.Text = "Per prepararsi a smettere di fumare è consigliabile l'Erisimo o erba dei cantanti Sisymbrium officinale. " & _
                "E' preferibile usarlo fresco, comunque anche secco ma bene conservato in recipienti asciutti di vetro e al buio. " & _
                "Preparare il seguente infuso: gr.25 Erisimo, gr.10 Crescione, gr.10 Serpillo, gr.10 Fumaria, gr.15 Liquirizia. Mettere le erbe in 1 litro d'acqua bollente ed infondere per " & _
                "alcune ore, filtrare. Il sapore non è gradevole, quindi addolcire con liquirizia, miele saporito e/o zucchero a piacere. Prendere 1-2 cucchiaini quando la voglia del fumo si fa sentire."

            ' Reducing one litre by a third leaves about 667 ml. The 100 g of roots are then in
            ' that smaller volume, roughly 150 g per litre. Two spaces follow gr.100, as typed.
            Case "Ecchimosi"

                ' 100 g of root per litre. The blank line after the Case has no effect on the
                ' text.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Bollire in 1 litro d'acqua fino alla riduzione di un terzo:" & ControlChars.CrLf & _
                "gr.100  Primule radici" & ControlChars.CrLf & _
                "Applicare sulla parte tumefatta delle compresse imbevute della soluzione."

            ' A single literal with no heading and no CrLf. It fills TextBox2 as one paragraph,
            ' with two cups a day as the dose.
            Case "Emicrania"

                ' A single sentence with no line breaks.
                TextBox2.Text = "Si può fare un decotto facendo bollire qualche cima fiorita di Partenio e di Agrimonia per qualche minuto. Dopo averlo lasciato riposare se ne prendono due tazze al giorno."

            ' In the ointment, lanolin is 50 of the 56 weighed grams, about 89%, and the 25 drops
            ' of oil come on top of that. The infusion gives 80 g per litre, 20 g of each herb.
            Case "Emorroidi"
                ' 4 × 20 = 80 g per litre. The ointment adds 3+3+50 = 56 g of other parts to 25
                ' drops of oil.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente lasciare infondere per 5 minuti la miscela di:" & ControlChars.CrLf & _
                "gr.20   Lavanda foglie" & ControlChars.CrLf & _
                "gr.20   Achillea foglie" & ControlChars.CrLf & _
                "gr.20   Salvia foglie" & ControlChars.CrLf & _
                "gr.20   Fragola foglie" & ControlChars.CrLf & _
                "Bere una tazzina al mattino e una alla sera." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Per il trattamento locale è adatta la seguente pomata che deve essere applicata al mattino e alla sera. 25 gocce di olio essenziale di Cipresso, gr.3 di tintura di Cipresso, gr.3 di tintura di Ippocastano, gr.50 di Lanolina."

            ' The text has 5 CrLf and shows 6 lines. One small cup a day is drawn from a litre
            ' prepared with 20 g of flowers. Each cycle of 15 days on and 7 off repeats.
            Case "Enuresi"
                ' 10+10 = 20 g per litre. 15 days on and 7 off make a 22-day cycle.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente lasciare infondere per 5 minuti:" & ControlChars.CrLf & _
                "gr.10   Erica fiori" & ControlChars.CrLf & _
                "gr.10   Tiglio fiori" & ControlChars.CrLf & _
                "Far bere al bambino una tazzina calda al mattino dolcificando con miele chiaro. Fare cicli di 15 giorni intervallati da 7 giorni."

            ' Each of the four herbs is 20 of 80 g, one quarter of the infusion. The unheaded note
            ' after two blank lines offers a second preparation on its own.
            Case "Faringite"
                ' 4 × 20 = 80 g per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente mettere in infusione per 10 minuti:" & ControlChars.CrLf & _
                "gr.20   Pino gemme" & ControlChars.CrLf & _
                "gr.20   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.20   Sambuco fiori" & ControlChars.CrLf & _
                "gr.20   Rosa petali" & ControlChars.CrLf & _
                "Bere 3 tazzine al giorno e fare gargarismi." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può utilizzare un infuso ottenuto facendo bollire qualche grammo di foglie di castagno, si lascia riposare. Si consigliano tre tazze al giorno."

            ' Padding sets the column where herb names start in a fixed-width font. Three spaces
            ' after gr.10 and four after gr.5 both bring the name to column 9. The child dose cut
            ' by a third turns 3 to 4 cups into 2 to about 2.7.
            Case "Febbre"
                ' 10 + 4 × 5 = 30 g mixture, one spoonful per 200 ml. The child dose is cut by a
                ' third, so 3 cups become 2.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.200 d'acqua bollente mettere in infusione per 10 minuti, un cucchiaio della miscela di:" & ControlChars.CrLf & _
                "gr.10   Lavanda fiori" & ControlChars.CrLf & _
                "gr.5    Calendula fiori" & ControlChars.CrLf & _
                "gr.5    Borragine fiori" & ControlChars.CrLf & _
                "gr.5    Ginestra fiori" & ControlChars.CrLf & _
                "gr.5    Viola silvestre fiori" & ControlChars.CrLf & _
                "Bere 3-4 tazze al giorno lontano dai pasti. Indicata per i bambini con dosi ridotte di un terzo." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si prendono 20gr di foglie secche o fresche di Agrifoglio e si lasciano in infusione in acqua bollente per circa un quarto d'ora. Dell'infuso ottenuto se ne prendono 3 tazze al giorno." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può prendere una tazza per tre volte al giorno di un infuso ottenuto versando dell'acqua bollente su qualche grammo di fusto tritato di Cardo benedetto."

            ' Three spoonfuls in 500 ml equal six per litre. Finocchio is 40 of 140 g, about 29%,
            ' twice any other herb in the list.
            Case "Flatulenza"
                ' 20+40+20+20+20+20 = 140 g mixture, 3 spoonfuls in 500 ml.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua bollente porre 3 cucchiai per 10 min. della miscela di:" & ControlChars.CrLf & _
                "gr.20   Carota semi" & ControlChars.CrLf & _
                "gr.40   Finocchio semi" & ControlChars.CrLf & _
                "gr.20   Limone foglie" & ControlChars.CrLf & _
                "gr.20   Anice" & ControlChars.CrLf & _
                "gr.20   Melissa" & ControlChars.CrLf & _
                "gr.20   Fieno greco" & ControlChars.CrLf & _
                "Un bicchiere dopo i pasti."

            ' The cataplasm puts 350 g into 500 ml, a strength of 700 g per litre. Three to four
            ' applications of 20 to 30 minutes add up to 60 to 120 minutes a day.
            Case "Flebite"
                ' 150+200 = 350 g in 500 ml.
                TextBox2.Text = "Cataplasma:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua far bollire per 15 minuti:" & ControlChars.CrLf & _
                "gr.150  Lino  farina di semi" & ControlChars.CrLf & _
                "gr.200  Tasso barbasso foglie" & ControlChars.CrLf & _
                "Applicare tiepida sulla parte per 20-30 minuti per 3-4 volte al giorno."

            ' Same sentence as the second "Alopecia" paragraph, plus a final period. Editing one
            ' literal does not update the other.
            Case "Forfora"
                ' The degree sign before the period is a non-ASCII character. Like the accented
                ' letters elsewhere, it shows correctly only when the source file is read in the
                ' encoding it was saved in.
                TextBox2.Text = "Si può massaggiare la zona interessata utilizzando una tintura ottenuta diluendo in acqua distillata qualche grammo di linfa di Betulla e alcool a 90°."

            ' Equal weights of solids and water, 500 g in 500 ml, give 1 kg per litre. Trigonella
            ' flour makes up half of the mass.
            Case "Foruncoli"
                ' 250+150+50+50 = 500 g in 500 ml.
                TextBox2.Text = "Cataplasma:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 di acqua, far bollire per 10 minuti:" & ControlChars.CrLf & _
                "gr.250  Trigonella farine dei semi" & ControlChars.CrLf & _
                "gr.150  Tasso barbasso" & ControlChars.CrLf & _
                "gr.50   Parietaria" & ControlChars.CrLf & _
                "gr.50   Achillea" & ControlChars.CrLf & _
                "Applicare caldo sul foruncolo."

            ' Ortica is 40 of 140 g, about 29% of the mixture. The infusion is taken twice a day,
            ' once before meals and once before sleep. An unheaded note follows after two blank
            ' lines.
            Case "Gastrite"
                ' 40+30+30+20+20 = 140 g, 3 spoonfuls in 500 ml.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua bollente mettere per 5 minuti 3 cucchiai di:" & ControlChars.CrLf & _
                "gr.40   Ortica" & ControlChars.CrLf & _
                "gr.30   Timo" & ControlChars.CrLf & _
                "gr.30   Malva" & ControlChars.CrLf & _
                "gr.20   Liquirizia radice" & ControlChars.CrLf & _
                "gr.20   Altea radice" & ControlChars.CrLf & _
                "Una tazzina prima dei pasti e una prima del sonno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può prendere una tazza per tre volte al giorno di un infuso ottenuto versando acqua bollente su qualche grammo di fiori di Cardo benedetto."

            ' Ippocastano is 25 of 85 g, about 29%, and the other two herbs are 30 g each. The
            ' preparation is meant only for hot compresses.
            Case "Geloni"
                ' 30+30+25 = 85 g per litre.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Fare bollire in 1 litro d'acqua per 10 minuti:" & ControlChars.CrLf & _
                "gr.30   Noce foglie" & ControlChars.CrLf & _
                "gr.30   Cipresso galbuli" & ControlChars.CrLf & _
                "gr.25   Ippocastano castagne" & ControlChars.CrLf & _
                "Fare impacchi caldi e tenere fasciate in panni di lana le parti interessate."

            ' This branch has no heading and no ingredient list. It assigns a single literal, so
            ' TextBox2 shows one paragraph.
            Case "Gengivite"
                ' The double space before the opening parenthesis and the degree sign in 70° are
                ' shown exactly as written in the literal.
                TextBox2.Text = "Si possono fare gargarismi con una soluzione ottenuta mescolando una piccola quantità di tintura di arnica  (ottenuta mescolando alcool a 70° con una manciata di polloni), con acqua calda."

            ' Six herbs at 30 g each make every herb one sixth of the mixture, about 16.7%. The
            ' text has 8 CrLf after the heading and shows 10 lines.
            Case "Gotta"
                ' 6 × 30 = 180 g mixture, 6 spoonfuls per litre.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Bollire per 10 min. in 1 litro d'acqua 6 cucchiai di:" & ControlChars.CrLf & _
                "gr.30   Parietaria foglie" & ControlChars.CrLf & _
                "gr.30   Ortica foglie" & ControlChars.CrLf & _
                "gr.30   Ginestra fiori" & ControlChars.CrLf & _
                "gr.30   Betulla foglie" & ControlChars.CrLf & _
                "gr.30   Rosmarino" & ControlChars.CrLf & _
                "gr.30   Salvia" & ControlChars.CrLf & _
                "Bere 3 tazze al giorno lontano dai pasti."

            ' This label sits after Inappetenza alphabetically but before it here. If ComboBox2
            ' sorts its entries, that changes only the order on screen, because the branch is
            ' still chosen by text equality.
            Case "Infiammazioni della gola"
                ' A single sentence assigned with no CrLf, so it shows as one paragraph.
                TextBox2.Text = "Si utilizza un infuso per fare gargarismi che si ottiene versando acqua bollente su qualche grammo di semi di Aneto, a liquido tiepido si filtra il tutto."

            ' Each of the three herbs is 10 of 30 g, one third. The tonic uses one and a half
            ' litres of grape must and is taken as half a glass three times a day, one and a half
            ' glasses in all.
            Case "Inappetenza"
                ' 3 × 10 = 30 g mixture, half a teaspoon per cup.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Mettere in infusione in una tazza d'acqua bollente per tre min. mezzo cucchiaino di:" & ControlChars.CrLf & _
                "gr.10   Genziana fiori" & ControlChars.CrLf & _
                "gr.10   China corteccia" & ControlChars.CrLf & _
                "gr.10   Biancospino fiori" & ControlChars.CrLf & _
                "Bere una tazza prima dei pasti dolcificando con miele." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si prende una tazza poco prima dei pasti di un decotto ottenuto facendo bollire per qualche minuto qualche grammo di radice di Angelica in acqua." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può untilizzare una soluzione tonica ottenuta mescolando a un litre e mezzo di mosto d'uva qualche grammo di fiori di Cardo benedetto. Dopodichè si lascia il tutto al sole per 15 gg e si filtra. Si beve mezzo bicchiere prima dei pasti per tre volte al giorno."

            ' Using 30 g of the 140 g first mixture per litre, one batch of herbs makes about 4.7
            ' litres. Two spoonfuls per 200 ml equal ten per litre. In the third decoction, Issopo
            ' and Salvia are 40 of the 70 g, about 57%.
            Case "Influenza"
                ' First mixture 40+15+15+40+15+15 = 140 g, 30 g per litre. Second 20+40+20 = 80 g,
                ' 2 spoonfuls per 200 ml. Third 20+10+10+20+10 = 70 g per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente mettere in infusione per 15 minuti, 30 grammi di:" & ControlChars.CrLf & _
                "gr.40   Agrimonia" & ControlChars.CrLf & _
                "gr.15   Tasso Barbasso fiori" & ControlChars.CrLf & _
                "gr.15   Rosolaccio" & ControlChars.CrLf & _
                "gr.40   Erisimo" & ControlChars.CrLf & _
                "gr.15   Malva fiori" & ControlChars.CrLf & _
                "gr.15   Farfara fiori" & ControlChars.CrLf & _
                "Bere 3 tazze calde al giorno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.200 d'acqua bollente mettere in infusione per 10 minuti, 2 cucchiai di:" & ControlChars.CrLf & _
                "gr.20   Salvia foglie" & ControlChars.CrLf & _
                "gr.40   Tiglio fiori" & ControlChars.CrLf & _
                "gr.20   Eucalipto foglie" & ControlChars.CrLf & _
                "Bere 3 tazze ben calde al giorno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 7-8 minuti:" & ControlChars.CrLf & _
                "gr.20   Issopo foglie" & ControlChars.CrLf & _
                "gr.10   Timo foglie" & ControlChars.CrLf & _
                "gr.10   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.20   Salvia foglie" & ControlChars.CrLf & _
                "gr.10   Pino gemme" & ControlChars.CrLf & _
                "Bere 3 tazze ben calde al giorno."

            ' The four paragraphs repeat the same dose sentence three times as separate literals,
            ' so a change must be made in each. The first infusion gives its quantity as 1 cuc. in
            ' the ingredient line, the same spoonful named in the preparation line.
            Case "Insonnia"
                ' 40+30+30+30 = 130 g, 3 spoonfuls in 500 ml. Then 3 × 30 = 90 g, 4 spoonfuls in
                ' 500 ml. The last note follows one blank line.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.200 d'acqua bollente mettere un cucchiaio di:" & ControlChars.CrLf & _
                "1 cuc.   Arancio dolce fiori" & ControlChars.CrLf & _
                "Bere un'ora prima del sonno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Bollire per 5-6 minuti in ml.500 d'acqua 3 cucchiai di:" & ControlChars.CrLf & _
                "gr.40   Camomilla fiori" & ControlChars.CrLf & _
                "gr.30   Biancospino fiori" & ControlChars.CrLf & _
                "gr.30   Tiglio fiori" & ControlChars.CrLf & _
                "gr.30   Melissa foglie" & ControlChars.CrLf & _
                "Bere un'ora prima del sonno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Bollire per 5-6 minuti in ml. 500 d'acqua 4 cucchiai di:" & ControlChars.CrLf & _
                "gr.30   Valeriana radice" & ControlChars.CrLf & _
                "gr.30   Passiflora foglie" & ControlChars.CrLf & _
                "gr.30   Escolzia foglie" & ControlChars.CrLf & _
                "Bere un'ora prima del sonno." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può utilizzare un infuso ottenuto versando acqua calda su qualche grammo di fiori e frutti schiacciati di Biancospino. Una tazza prima di andare a dormire."

            ' Two spoonfuls in 500 ml equal four per litre. Each of the first four herbs is 30 of
            ' 140 g, about 21%. Three cycles of 20 days amount to 60 days of the second infusion.
            Case "Ipertensione arteriosa"
                ' 30 × 4 + 20 = 140 g, 2 spoonfuls in 500 ml. Then 3 × 10 = 30 g, one teaspoon per
                ' cup, in cycles of 20 days on and 3 off.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua bollente infondere per 5 min. 2 cucchiai di:" & ControlChars.CrLf & _
                "gr.30   Fumaria" & ControlChars.CrLf & _
                "gr.30   Vischio" & ControlChars.CrLf & _
                "gr.30   Romice radice" & ControlChars.CrLf & _
                "gr.30   Biancospino fiori" & ControlChars.CrLf & _
                "gr.20   Ginestra fiori" & ControlChars.CrLf & _
                "Bere una tazza al mattino e sera lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In una tazza d'acqua bollente infondere per 4 min. 1 cucchiaino di:" & ControlChars.CrLf & _
                "gr.10   Fragola" & ControlChars.CrLf & _
                "gr.10   Biancospino fiori" & ControlChars.CrLf & _
                "gr.10   Melissa foglie" & ControlChars.CrLf & _
                "Bere una tazza mattino e sera lontano dai pasti, fare tre cicli di 20 giorni e tre di riposo."

            ' Mughetto is 10 of 90 g, about 11%, the smallest share. The note's cycle of 2 weeks
            ' on and 1 off lasts 3 weeks. The double space inside the note is shown as typed.
            Case "Ipotensione arteriosa"
                ' 20+20+10+20+20 = 90 g, 2 spoonfuls in 500 ml. The note alternates 2 weeks on
                ' with 1 off.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua bollente infondere per 5 min. 2 cucchiai di:" & ControlChars.CrLf & _
                "gr.20   Borsa del pastore" & ControlChars.CrLf & _
                "gr.20   Noce foglie" & ControlChars.CrLf & _
                "gr.10   Mughetto" & ControlChars.CrLf & _
                "gr.20   Tormentilla radice" & ControlChars.CrLf & _
                "gr.20   Melissa foglie" & ControlChars.CrLf & _
                "Bere una tazza al mattino e sera lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Prima dei pasti un cucchiaio di farina di semi  di fieno greco per 2 settimane alternate a una di riposo."

            ' Nine ingredient lines make this the longest single list in the handler. The dose is
            ' one teaspoon of the alcohol macerate in a glass of water per gargle.
            Case "Laringite"
                ' 9 × 20 = 180 g in one litre of alcohol, for 8 days.
                TextBox2.Text = "Alcolito:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro di alcole a 60°, mettere a macerare per 8 giorni e poi filtrare:" & ControlChars.CrLf & _
                "gr.20   Issopo foglie" & ControlChars.CrLf & _
                "gr.20   Iperico foglie" & ControlChars.CrLf & _
                "gr.20   Lavanda fiori" & ControlChars.CrLf & _
                "gr.20   Melissa foglie" & ControlChars.CrLf & _
                "gr.20   Menta foglie" & ControlChars.CrLf & _
                "gr.20   Rosmarino foglie" & ControlChars.CrLf & _
                "gr.20   Salvia foglie" & ControlChars.CrLf & _
                "gr.20   Timo" & ControlChars.CrLf & _
                "gr.20   Origano foglie" & ControlChars.CrLf & _
                "Gargarizzare usando un cucchiaino in un bicchiere d'acqua." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si fanno bollire qualche grammo di foglie di Agrimonia in mezzo litro di acqua, lasciando poi riposare, dopo aver coperto la pentola con un panno, per qualche minuto. dopodichè si riscalta il tutto e la soluzione ottenuta si usa per fare gargarismi con costante frequenza."

            ' The apostrophe in this label is the typographic ’ (U+2019), not the ASCII ' used
            ' elsewhere. The ComboBox2 entry must use the same character, or this branch never
            ' runs and the old text stays.
            Case "Mal d’auto o di mare"
                ' Infusion: 50+50 = 100 g, one spoonful per cup. Macerate: 50+10+10+10 = 80 g plus
                ' half a lemon peel per litre, for 15 days.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In una tazza d'acqua bollente lasciare in infusione per 10 min. un cucchiaio di:" & ControlChars.CrLf & _
                "gr.50   Melissa foglie" & ControlChars.CrLf & _
                "gr.50   Camomilla fiori" & ControlChars.CrLf & _
                "Una tazza mattino e sera prima della partenza." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Alcolito:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Macerare per 15 giorni in 1 litro di acquavite:" & ControlChars.CrLf & _
                "gr.50   Melissa fiori" & ControlChars.CrLf & _
                "gr.10   Noce moscata" & ControlChars.CrLf & _
                "gr.10   Coriandolo" & ControlChars.CrLf & _
                "gr.10   Garofano chiodi" & ControlChars.CrLf & _
                "Buccia 1/2 limone" & ControlChars.CrLf & _
                "Bere prima della partenza tre gocce in poca acqua." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Fare un miscuglio di una pianta intera di fumaria, una pianta intera di maggiorana, alcune foglie di carciofo, alcune di limoncina,  boccioli d'arancio selvatico e alcune foglie di melissa. 5 cucchiai di questo miscuglio in un litro d'acqua. Berne qualche tazza il giorno prima del la partenza."

            ' Cipolla is 100 of 240 g, about 42%. As in Amenorrea, gr.100 is followed by one space
            ' instead of three.
            Case "Mastite"
                ' 100+50+50+40 = 240 g. No water quantity is given.
                TextBox2.Text = "Cataplasma:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Bollire e ridurre in poltiglia:" & ControlChars.CrLf & _
                "gr.100 Cipolla bulbo" & ControlChars.CrLf & _
                "gr.50   Parietaria foglie" & ControlChars.CrLf & _
                "gr.50   Malva foglie" & ControlChars.CrLf & _
                "gr.40   Sambuco foglie" & ControlChars.CrLf & _
                "Applicare caldo."

            ' Anise is measured in teaspoons while the other three herbs are in grams. Since no
            ' code adds up these lines, mixing units has no effect on the program.
            Case "Meteorismo"
                ' 3 × 10 = 30 g plus 2 teaspoons of anise, so grams and spoons are mixed in one
                ' list.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In una tazza d'acqua bollente lasciare in infusione per 10 min.:" & ControlChars.CrLf & _
                "gr.10   Menta foglie" & ControlChars.CrLf & _
                "gr.10   Finocchio semi" & ControlChars.CrLf & _
                "gr.10   Cumino semi" & ControlChars.CrLf & _
                "2 cuc.ni Anice semi" & ControlChars.CrLf & _
                "Bere 2 tazze al giorno dopo i pasti."

            ' Melissa, Ginestra and Trifoglio are each 30 of 145 g, about 21%. Two spoonfuls in
            ' 500 ml equal four per litre, taken as three small cups a day.
            Case "Miocardite"
                ' 30+30+30+10+15+10+20 = 145 g, 2 spoonfuls in 500 ml.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua bollente per 5 min. mettere 2 cucchiai di:" & ControlChars.CrLf & _
                "gr.30   Melissa foglie" & ControlChars.CrLf & _
                "gr.30   Ginestra fiori" & ControlChars.CrLf & _
                "gr.30   Trifoglio fibrino" & ControlChars.CrLf & _
                "gr.10   Oleandro foglie" & ControlChars.CrLf & _
                "gr.15   Lavanda fiori" & ControlChars.CrLf & _
                "gr.10   Menta foglie" & ControlChars.CrLf & _
                "gr.20   Salvia foglie" & ControlChars.CrLf & _
                "Bere 3 tazzine al giorno."

            ' A single line with no heading. The accented fà and the other letters are shown as
            ' typed.
            Case "Nevralgie"
                ' Half a kilo in 2 litres, i.e. 250 g per litre.
                TextBox2.Text = "Si può fare un bagno rilassante con l'aggiunta di 2 litri d'acqua in cui si fà bollire mezzo chilo di paglia d'avena."

            ' If the whole litre is used, six small cups come to about 167 ml each. The itch note
            ' follows after two blank lines, without a heading.
            Case "Orticaria"
                ' 30+25 = 55 g per litre, taken over 6 small cups.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollire per 5 min.:" & ControlChars.CrLf & _
                "gr.30   Ortica" & ControlChars.CrLf & _
                "gr.25   Achillea" & ControlChars.CrLf & _
                "Bere 6 tazzine nella giornata." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Per il prurito strofinare con spicchi di limone."

            ' Four grams in 200 ml is 20 g per litre. The note for small children follows after
            ' two blank lines, without a heading.
            Case "Ossiuri"
                ' 4 g in 200 ml.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.200 d'acqua bollire per 1 minuto e lasciare riposare per 10 min.:" & ControlChars.CrLf & _
                "gr.4    Timo fiori" & ControlChars.CrLf & _
                "Bere 2-3 tazzine al giorno dopo i pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Per i bimbi piccoli fare bere un centrifugato di frutti di melograno a digiuno."

            ' Each of the four herbs is one quarter of the infusion. The inhalation mix holds 4 g
            ' of oils in 100 ml of alcohol. Three to four 10-minute sessions add up to 30 to 40
            ' minutes a day.
            Case "Otite"
                ' 4 × 25 = 100 g, one spoonful per 200 ml. The inhalation mix is 100 ml of alcohol
                ' with 4 × 1 g of oils.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.200 d'acqua bollire per 1 minuto e lasciare riposare per 20 min. 1 cucchiaio di:" & ControlChars.CrLf & _
                "gr.25   Malva foglie" & ControlChars.CrLf & _
                "gr.25   Timo" & ControlChars.CrLf & _
                "gr.25   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.25   Finocchio semi" & ControlChars.CrLf & _
                "Bere 3-4 tazze al giorno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Suffumigi:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Preparare un infuso molto caldo di camomilla a cui và aggiunto un cucchiaino di:" & ControlChars.CrLf & _
                "ml.100  Alcole a 95°" & ControlChars.CrLf & _
                "gr.1    Timo olio" & ControlChars.CrLf & _
                "gr.1    Eucalipto olio" & ControlChars.CrLf & _
                "gr.1    Lavanda olio" & ControlChars.CrLf & _
                "gr.1    Pino olio" & ControlChars.CrLf & _
                "I suffumigi vanno fatti per 10 minuti 3-4 volte al giorno."

            ' This branch assigns one literal with no CrLf, so TextBox2 shows it as a single
            ' paragraph.
            Case "Palpitazioni"
                ' The dose is one cup before meals, and no grams are given for the hawthorn
                ' flowers.
                TextBox2.Text = "Si può prendere prima dei pasti una tazza di tisana, ottenuta versando dell'acqua bollente su qualche grammo di fiori di biancospino."

            ' Origano is 40 of 120 g, one third of the mixture. Four spoonfuls go into one litre.
            ' An unheaded note follows after two blank lines.
            Case "Pertosse"
                ' 30+20+40+30 = 120 g, 4 spoonfuls per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente infondere per 10 minuti 4 cucchiai di:" & ControlChars.CrLf & _
                "gr.30   Eucalipto foglie" & ControlChars.CrLf & _
                "gr.20   Menta foglie" & ControlChars.CrLf & _
                "gr.40   Origano" & ControlChars.CrLf & _
                "gr.30   Issopo foglie" & ControlChars.CrLf & _
                "Bere 3-4 tazze al giorno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si possono bere 3 tazze al giorno di un infuso ottenuto versando dell'acqua bollente su qualche grammo di foglie secche di castagno."

            ' The tincture is 25 of the 145 g of lotion, about 17%. The list holds one ingredient,
            ' then the mixing sentence and the dose line, each on its own line before the two
            ' unheaded notes.
            Case "Punture di insetti"
                ' 50 g in 500 ml of alcohol. The lotion is then 25 + 60 + 60 = 145 g.
                TextBox2.Text = "Tintura:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Macerare in ml.500 di alcole a 80° per 8 giorni:" & ControlChars.CrLf & _
                "gr.50   Arnica montana" & ControlChars.CrLf & _
                "gr.25 della tintura si mescolano a gr.60 di glicerina e gr.60 d'acqua." & ControlChars.CrLf & _
                "Applicare sulla parte interessata." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Applicare un tritato di prezzemolo e lasciare agire per 20 minuti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Strofinare la parte punta con una fetta di limone."


            ' The inhalation uses three drops in 300 ml, the strength of ten drops per litre. In
            ' the lemon line, n° 2 is followed by five spaces. The two holly notes are split by
            ' one blank line.
            Case "Raffreddore"
                ' Quantities are spoonfuls and whole lemons, not grams. Then 3 drops in 300 ml,
                ' and 15 g of leaves.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente lasciare in infusione per 1 ora:" & ControlChars.CrLf & _
                "2 cuc.   Lino semi" & ControlChars.CrLf & _
                "n° 2     Limoni" & ControlChars.CrLf & _
                "Bere caldo 3-4 volte al giorno e prima del sonno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Suffumigi:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.300 d'acqua bollente mettere tre gocce di essenza di pino e respirare i vapori, 2-3 volte al giorno, specialmente prima del sonno. Al posto dell'essenza  si può usare una manciata di gemme e di aghi freschi." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si fanno bollire 15 gr. di foglie di Agrifoglio per pochi minuti. Del decotto ottenuto se ne prendono due tazze al giorno." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si prende una piccola manciata di foglie secche di Agrifoglio e si lasciano a bagno in acqua bollente per circa un quarto d'ora. Dell'infuso ottenuto se ne prendono 3 tazze al giorno."

            ' 40 g in 500 ml is 80 g per litre. Gargling every 2 hours means up to 12 times in 24
            ' hours, against 3 to 4 times for the decoction.
            Case "Raucedine"
                ' 20+10+10 = 40 g in 500 ml. The decoction counts 40 leaves (n°), not grams.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua bollente infondere per 3 minuti:" & ControlChars.CrLf & _
                "gr.20   Rovo foglie" & ControlChars.CrLf & _
                "gr.10   Olivo foglie" & ControlChars.CrLf & _
                "gr.10   Rosmarino" & ControlChars.CrLf & _
                "Gargarizzare ogni 2 ore." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua far bollire per 10 minuti:" & ControlChars.CrLf & _
                "n° 40   Rovo foglie" & ControlChars.CrLf & _
                "Gargarizzare 3-4 volte al giorno."

            ' The Olmaria block ends with a single CrLf, so the dilution line sits right under it
            ' with no blank line. One blank line then comes before the bath note. The leading
            ' space in the Equiseto drop line is shown as typed.
            Case "Reumatismi"
                ' 50+20+10+20+20+20 = 140 g, 5 spoonfuls per litre. Each tincture takes three
                ' lines (name, drop count, timing) and one blank line before the next.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente infondere per 10 minuti 5 cucchiai di:" & ControlChars.CrLf & _
                "gr.50   Ulmaria fiori" & ControlChars.CrLf & _
                "gr.20   Achillea fiori" & ControlChars.CrLf & _
                "gr.10   Calendola fiori" & ControlChars.CrLf & _
                "gr.20   Parietaria" & ControlChars.CrLf & _
                "gr.20   Pino foglie" & ControlChars.CrLf & _
                "gr.20   Salvia foglie" & ControlChars.CrLf & _
                "Bere 3 bicchieri al giorno." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Tintura madre di Equiseto." & ControlChars.CrLf & _
                " 20 gocce." & ControlChars.CrLf & _
                "2 volte al giorno." & ControlChars.CrLf & ControlChars.CrLf & _
                "Tintura madre di Ortica." & ControlChars.CrLf & _
                "15 gocce" & ControlChars.CrLf & _
                "La sera prima del sonno." & ControlChars.CrLf & ControlChars.CrLf & _
                "Tintura madre di Erba medica." & ControlChars.CrLf & _
                "20 gocce" & ControlChars.CrLf & _
                "Durante i pasti." & ControlChars.CrLf & ControlChars.CrLf & _
                "Tintura madre di Olmaria." & ControlChars.CrLf & _
                "20 gocce" & ControlChars.CrLf & _
                "Al mattino a digiuno." & ControlChars.CrLf & _
                "Le gocce vanno diluite in poca acqua." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si fanno bollire in acqua una manciata di foglie secche di Alloro. Si lascia riposare per qualche minuto, si filtra e la soluzione ottenuta si versa nell'acqua calda in cui si farà il bagno. Bisognerà farne circa 3 a settimana."

            ' This label has a capital U, unlike the other two-word labels. Under binary
            ' comparison it must match the ComboBox2 entry case for case.
            Case "Ritenzione Urinaria"
                ' A single sentence with no CrLf. The dose is three cups a day after meals.
                TextBox2.Text = "Si possono prendere 3 tazze al giorno dopo i pasti un infuso ottenuto facendo bollire in un litro di acqua qualche grammo di Carota. Prima di utilizzarlo si lascia riposare e si filtra."

            ' Each of the four herbs is 10 g, one quarter. The 40 g in 500 ml give the strength of
            ' 80 g per litre.
            Case "Seborrea"
                ' 4 × 10 = 40 g in 500 ml.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua bollente mettere in infusione per 10 min.:" & ControlChars.CrLf & _
                "gr.10   Viola tricolor" & ControlChars.CrLf & _
                "gr.10   Bardana foglie" & ControlChars.CrLf & _
                "gr.10   Betulla foglie" & ControlChars.CrLf & _
                "gr.10   Ortica foglie" & ControlChars.CrLf & _
                "Una tazza al mattino a digiuno e una prima del sonno."

            ' 60 g in 500 ml is 120 g per litre. This recipe is inhaled, not drunk, and is used 2
            ' to 3 times a day.
            Case "Sinusite"
                ' 20+10+10+20 = 60 g in 500 ml.
                TextBox2.Text = "Suffumigi:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.500 d'acqua molto calda mettere:" & ControlChars.CrLf & _
                "gr.20   Eucalipto fogli" & ControlChars.CrLf & _
                "gr.10   Timo foglie" & ControlChars.CrLf & _
                "gr.10   Menta" & ControlChars.CrLf & _
                "gr.20   Pino gemme" & ControlChars.CrLf & _
                "Inalare i vapori caldi 2-3 volte al giorno."

            ' The first infusion is 3 g in a single cup. The decoction uses one teaspoon of bark
            ' in three cups and is taken by the spoonful. A final unheaded note follows after two
            ' blank lines.
            Case "Stitichezza"

                ' 3 × 1 = 3 g per cup. The blank line after the Case has no effect.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 tazza d'acqua bollente infondere per 10 minuti:" & ControlChars.CrLf & _
                "gr.1    Frangola corteccia" & ControlChars.CrLf & _
                "gr.1    Finocchio semi" & ControlChars.CrLf & _
                "gr.1    Camomilla fiori" & ControlChars.CrLf & _
                "Bere prima di coricarsi." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 3 tazze d'acqua far bollire per 10 minuti e far riposare per 30 min.:" & ControlChars.CrLf & _
                "1 cuc.no   Frangola corteccia" & ControlChars.CrLf & _
                "Bere 1 cucchiaio per volta, prima di coricarsi." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può bere una tazza la sera di un decotto ottenuto facendo bollire qualche grammo di radice di Chelidonia in acqua, dopo averlo lasciato riposare riposare per qualche minuto."

            ' Camphor is 6 of 111 g, about 5.4%, and peperoncino 5 g, about 4.5%. After the
            ' heading and its blank line, the recipe shows as a single long line.
            Case "Torcicollo"
                ' 100+6+5 = 111 g. Two literals are joined without CrLf; the trailing space after
                ' "applicare" keeps the words apart.
                TextBox2.Text = "Oleolito:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In una bottiglietta, munita di buon tappo, mettere gr.100 di olio di oliva extravergine, gr.6 di canfora, gr.5 di peperoncino rosso. Mescolare molto bene ed applicare " & _
                "l'olio sulla parte dolorante e massaggiare, coprire con un caldo panno di lana."

            ' Five spaces after n°1 bring the herb name to column 9, the same as gr.30 followed by
            ' three spaces, so the names line up in a fixed-width font. The text has two headed
            ' sections and two unheaded notes.
            Case "Tosse"
                ' First preparation counts pieces: 1+2+2 in 200 ml. The wine macerate is 30+30 g
                ' plus one peel per litre, for 6 days.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.200 d'acqua far bollire per 2-3 minuti e lasciare riposare per 30 minuti:" & ControlChars.CrLf & _
                "n°1   Cannella scorza" & ControlChars.CrLf & _
                "n°2   Garofano chiodi" & ControlChars.CrLf & _
                "n°2   Limone bucce" & ControlChars.CrLf & _
                "Bere molto caldo addolcito con miele e mezzo limone spremuto." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Enolito:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Macerare per 6 giorni in 1 litro di marsala e poi filtrare:" & ControlChars.CrLf & _
                "gr.30   Cannella" & ControlChars.CrLf & _
                "gr.30   China corteccia" & ControlChars.CrLf & _
                "n°1     Arancio amaro buccia" & ControlChars.CrLf & _
                "Bere per 15 giorni prima dei pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Si possono prendere 3 tazze al giorno di un infuso ottenuto versando acqua bollente su qualche grammo di semi di anice." & ControlChars.CrLf & ControlChars.CrLf & _
                "Si può preparare uno sciroppo spremendo radici, foglie e fiori di Cardo mariano e aggiungendo del miele al liquido ottenuto. Si fà bollire per circa mezz'ora e si prendono tre cucchiai al giorno."

            ' Each flower is 5 of 10 g, half the tisana. There are 5 CrLf and 6 lines, with no
            ' second section.
            Case "Ulcera"
                ' 5+5 = 10 g mixture, one teaspoon per cup.
                TextBox2.Text = "Tisana:" & ControlChars.CrLf & ControlChars.CrLf & _
                "Un cucchiaino in una tazza d'acqua bollente per 10 minuti di:" & ControlChars.CrLf & _
                "gr.5   Salicaria fiori" & ControlChars.CrLf & _
                "gr.5   Calendola fiori" & ControlChars.CrLf & _
                "Bere una tazza dopo i pasti."

            ' Ciliegia is 80 of 290 g, about 28%. The two spaces before peduncoli are shown as
            ' typed.
            Case "Uretrite"
                ' 80+50+40+60+60 = 290 g per litre.
                TextBox2.Text = "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua far bollire per 10 minuti:" & ControlChars.CrLf & _
                "gr.80   Ciliegia  peduncoli" & ControlChars.CrLf & _
                "gr.50   Granoturco barbe" & ControlChars.CrLf & _
                "gr.40   Pino gemme" & ControlChars.CrLf & _
                "gr.60   Timo foglie" & ControlChars.CrLf & _
                "gr.60   Altea radici" & ControlChars.CrLf & _
                "Bere 3 tazzine al giorno."

            ' Ginestra and Rosa canina together are half of the 80 g. The dose is two glasses a
            ' day, morning and night.
            Case "Uricemia"
                ' 15+15+10+20+20 = 80 g per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente infondere per 10 minuti:" & ControlChars.CrLf & _
                "gr.15   Saponaria radice" & ControlChars.CrLf & _
                "gr.15   Sambuco radice" & ControlChars.CrLf & _
                "gr.10   Frangola corteccia" & ControlChars.CrLf & _
                "gr.20   Ginestra" & ControlChars.CrLf & _
                "gr.20   Rosa canina" & ControlChars.CrLf & _
                "Bere un bicchiere al mattino a digiuno e uno prima del sonno."

            ' The two sections share the heading, preparation line and dose line word for word but
            ' are separate literals. The first mixture weighs 85 g and the second 80 g, each in
            ' one litre.
            Case "Vaginite"
                ' First infusion 20+15+15+15+20 = 85 g, second 4 × 20 = 80 g, each per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente infondere per 10 minuti:" & ControlChars.CrLf & _
                "gr.20   Borsa del pastore" & ControlChars.CrLf & _
                "gr.15   Verbasco" & ControlChars.CrLf & _
                "gr.15   Parietaria" & ControlChars.CrLf & _
                "gr.15   Malva" & ControlChars.CrLf & _
                "gr.20   Salvia" & ControlChars.CrLf & _
                "Usare per irrigazioni." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua bollente infondere per 10 minuti:" & ControlChars.CrLf & _
                "gr.20   Viola" & ControlChars.CrLf & _
                "gr.20   Mirtillo" & ControlChars.CrLf & _
                "gr.20   Malva" & ControlChars.CrLf & _
                "gr.20   Fiordaliso" & ControlChars.CrLf & _
                "Usare per irrigazioni."

            ' Crespino is 80 of 170 g, about 47% of the decoction. Three cycles of 15 to 20 days
            ' amount to 45 to 60 days. The double spaces inside the literals are shown as typed.
            Case "Varici"
                ' Infusion: 4 × 20 = 80 g, one teaspoon per 250 ml, in cycles of 40 days on and 7
                ' off. Decoction: 80+50+40 = 170 g, 2 spoonfuls per litre.
                TextBox2.Text = "Infuso:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In ml.250 d'acqua bollente versare un cucchiaino e lasciare in infusione per 20 minuti la miscela di:" & ControlChars.CrLf & _
                "gr.20   Liquirizia radice" & ControlChars.CrLf & _
                "gr.20   Fragola foglie" & ControlChars.CrLf & _
                "gr.20   Salvia foglie" & ControlChars.CrLf & _
                "gr.20   Bardana foglie" & ControlChars.CrLf & _
                "1 tazzina al giorno, lontano dai pasti, a cicli di 40 giorni, intervallati da una settimana di riposo." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Decotto:" & ControlChars.CrLf & ControlChars.CrLf & _
                "In 1 litro d'acqua far bollire per 10 minuti  2 cucchiai di:" & ControlChars.CrLf & _
                "gr.80   Crespino radice" & ControlChars.CrLf & _
                "gr.50   Ippocastano corteccia" & ControlChars.CrLf & _
                "gr.40   Cipresso galbule" & ControlChars.CrLf & _
                "3 tazzine al giorno lontano dai pasti." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                "Preparare un miscuglio con uguale quantità delle seguenti erbe: Salvia foglie, Boldo foglie,  Biancospino fiori, Fragola foglie. Mettere in infusione in una tazza d'acqua bollente per 3 minuti mezzo cucchiaino da caffè del miscuglio di erbe. Filtrare e bere due volte al giorno, alla mattina e al pomeriggio dolcificando a piacere con miele. Fare tre cicli di 15-20 giorni, con un'interruzione di tre giorni:"

            ' Three CrLf give four lines. The last line asks for treatment at least three times a
            ' day.
            Case "Verruche"
                ' Lines are split by a single CrLf, with no blank lines and no headings.
                TextBox2.Text = "Applicare succo di foglie di Calendula." & ControlChars.CrLf & _
                "Applicare lattice di Fico." & ControlChars.CrLf & _
                "Applicare lattice di Celidonia." & ControlChars.CrLf & _
                "I trattamenti a base di erbe sono piuttosto lenti per cui occorre ripetere il trattamento almeno 3 volte al giorno."

            ' After End Select the Sub returns with nothing else done, so TextBox2 is the only
            ' control this handler changes. Each assignment that changes its text raises
            ' TextBox2.TextChanged.
            Case "Vomito"
                ' The last branch. No Case Else follows, so an unmatched item leaves TextBox2
                ' unchanged.
                TextBox2.Text = "Si prende una tazza di infuso, che si ottiene versando acqua bollente su qualche grammo di semi di Aneto, dopo ogni pasto, si dolcifica a piacere."
        End Select
    End Sub
End Class
