' Shows a photo of the plant chosen in ComboBox1 inside PictureBox14. The selection-change handler
' maps each known item text to a fixed JPEG file name. It loads that file from the folder held in
' the form's dir field and puts the new Bitmap in the picture box, then disposes the image it
' displaced. An item text with no matching Case leaves the current picture in place. The handler
' shares two pieces of form state: dir, which is read on every load, and the picture box's current
' Image, which this handler disposes once it has been replaced.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever the selection changes, including when code sets SelectedIndex or SelectedItem,
    ''' so it can run during form setup before the user picks anything. Each call replaces the photo
    ''' in PictureBox14 with a newly loaded Bitmap and disposes the one it replaced. The item text
    ''' is the only key, and no other table links plants to files.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The current image is captured before the Select Case so it can be disposed after the
        ' replacement is in place. Reading PictureBox14.Image after the branch would return the
        ' new Bitmap instead, and the displaced one would never be released.
        Dim old As Image = PictureBox14.Image
        ' SelectedItem is an Object compared against string literals, so the comparison is
        ' late-bound and follows the project's Option Compare setting. When nothing is selected,
        ' the item is Nothing and matches no Case, so the photo stays as it was. Every label is
        ' distinct, so the order of the Cases does not affect which one runs. A label must still
        ' equal the list text exactly, spaces included.
        Select Case ComboBox1.SelectedItem
            Case "Abete"
                ' dir is joined with a name that already starts with a forward slash, which both
                ' Windows and Mono take as a separator, so dir must hold the folder without a
                ' trailing separator. For example, with dir = "Foto" this opens "Foto/abete.jpg",
                ' resolved against the current working directory. The
                ' Bitmap constructor throws when the file is missing or is not a readable image.
                ' Nothing here catches that, so the exception leaves the event handler. GDI+ keeps
                ' the file open for as long as the Bitmap lives, so a shown file cannot be
                ' replaced or deleted meanwhile.
                PictureBox14.Image = New Bitmap(dir & "/abete.jpg")

            ' Each branch below follows the Abete pattern: one fixed file name joined to dir. File
            ' names are usually the item text lowercased with spaces removed, but several differ.
            ' Anyone adding a plant must copy the exact name used on disk rather than derive it
            ' from the item text.
            Case "Achillea"
                PictureBox14.Image = New Bitmap(dir & "/achillea.jpg")

            Case "Aglio"
                PictureBox14.Image = New Bitmap(dir & "/aglio.jpg")

            Case "Agnocasto"
                PictureBox14.Image = New Bitmap(dir & "/agnocasto.jpg")

            Case "Agrifoglio"
                PictureBox14.Image = New Bitmap(dir & "/agrifoglio.jpg")

            Case "Agrimonia"
                PictureBox14.Image = New Bitmap(dir & "/agrimonia.jpg")

            ' The space in the item text is dropped from the file name, so "Alga bruna" opens
            ' algabruna.jpg.
            Case "Alga bruna"
                PictureBox14.Image = New Bitmap(dir & "/algabruna.jpg")

            Case "Altea"
                PictureBox14.Image = New Bitmap(dir & "/altea.jpg")

            Case "Alloro"
                PictureBox14.Image = New Bitmap(dir & "/alloro.jpg")

            Case "Ananas"
                PictureBox14.Image = New Bitmap(dir & "/ananas.jpg")

            Case "Aneto"
                PictureBox14.Image = New Bitmap(dir & "/aneto.jpg")

            Case "Angelica"
                PictureBox14.Image = New Bitmap(dir & "/angelica.jpg")

            Case "Anice"
                PictureBox14.Image = New Bitmap(dir & "/anice.jpg")

            Case "Arancia"
                PictureBox14.Image = New Bitmap(dir & "/arancia.jpg")

            Case "Aristolochia"
                PictureBox14.Image = New Bitmap(dir & "/aristolochia.jpg")

            Case "Arnica"
                PictureBox14.Image = New Bitmap(dir & "/arnica.jpg")

            Case "Arpagofito"
                PictureBox14.Image = New Bitmap(dir & "/arpagofito.jpg")

            Case "Asparago"
                PictureBox14.Image = New Bitmap(dir & "/asparago.jpg")

            Case "Belladonna"
                PictureBox14.Image = New Bitmap(dir & "/belladonna.jpg")

            Case "Betulla"
                PictureBox14.Image = New Bitmap(dir & "/betulla.jpg")

            Case "Biancospino"
                PictureBox14.Image = New Bitmap(dir & "/biancospino.jpg")

            Case "Bonagra"
                PictureBox14.Image = New Bitmap(dir & "/bonagra.jpg")

            Case "Brugo"
                PictureBox14.Image = New Bitmap(dir & "/brugo.jpg")

            Case "Calendula"
                PictureBox14.Image = New Bitmap(dir & "/calendula.jpg")

            Case "Cappuccina"
                PictureBox14.Image = New Bitmap(dir & "/cappuccina.jpg")

            Case "Carciofo"
                PictureBox14.Image = New Bitmap(dir & "/carciofo.jpg")

            Case "Cardiaca"
                PictureBox14.Image = New Bitmap(dir & "/cardiaca.jpg")

            ' This file name keeps an uppercase letter, as does cardoMariano.jpg below. On a
            ' case-sensitive file system the file on disk must match that casing exactly, or the
            ' Bitmap constructor throws.
            Case "Cardo Benedetto"
                PictureBox14.Image = New Bitmap(dir & "/cardoBenedetto.jpg")

            Case "Cardo Mariano"
                PictureBox14.Image = New Bitmap(dir & "/cardoMariano.jpg")

            Case "Carota"
                PictureBox14.Image = New Bitmap(dir & "/carota.jpg")

            Case "Castagno"
                PictureBox14.Image = New Bitmap(dir & "/castagno.jpg")

            Case "Cavolo"
                PictureBox14.Image = New Bitmap(dir & "/cavolo.jpg")

            ' For items of the form "X o Y", the file is usually named after the first name with
            ' spaces removed. So "Cedrina o Erba Limoncina" opens cedrina.jpg, and "Centaura
            ' Minore o Biondella" opens centauraminore.jpg. Ebbio, Equiseto, Erba Benedetta,
            ' Frassinella, Grano, Granturco, Serpillo, Tormentilla and Viburno follow the same
            ' rule.
            Case "Cedrina o Erba Limoncina"
                PictureBox14.Image = New Bitmap(dir & "/cedrina.jpg")

            Case "Celidonia"
                PictureBox14.Image = New Bitmap(dir & "/celidonia.jpg")

            Case "Centaura Minore o Biondella"
                PictureBox14.Image = New Bitmap(dir & "/centauraminore.jpg")

            Case "Cicoria"
                PictureBox14.Image = New Bitmap(dir & "/cicoria.jpg")

            Case "Cola"
                PictureBox14.Image = New Bitmap(dir & "/cola.jpg")

            Case "Consolida"
                PictureBox14.Image = New Bitmap(dir & "/consolida.jpg")

            Case "Cotogno"
                PictureBox14.Image = New Bitmap(dir & "/cotogno.jpg")

            Case "Cramberry"
                PictureBox14.Image = New Bitmap(dir & "/cramberry.jpg")

            Case "Crespino"
                PictureBox14.Image = New Bitmap(dir & "/crespino.jpg")

            Case "Curcuma"
                PictureBox14.Image = New Bitmap(dir & "/curcuma.jpg")

            Case "Cuscuta"
                PictureBox14.Image = New Bitmap(dir & "/cuscuta.jpg")

            Case "Dragoncello"
                PictureBox14.Image = New Bitmap(dir & "/dragoncello.jpg")

            Case "Drosera"
                PictureBox14.Image = New Bitmap(dir & "/drosera.jpg")

            Case "Dulcamara"
                PictureBox14.Image = New Bitmap(dir & "/dulcamara.jpg")

            Case "Ebbio o Sambuco Selvatico"
                PictureBox14.Image = New Bitmap(dir & "/ebbio.jpg")

            Case "Echinacea"
                PictureBox14.Image = New Bitmap(dir & "/echinacea.jpg")

            Case "Edera"
                PictureBox14.Image = New Bitmap(dir & "/edera.jpg")

            Case "Elicriso"
                PictureBox14.Image = New Bitmap(dir & "/elicriso.jpg")

            Case "Epilobio"
                PictureBox14.Image = New Bitmap(dir & "/epilobio.jpg")

            Case "Equiseto o Coda cavallina"
                PictureBox14.Image = New Bitmap(dir & "/equiseto.jpg")

            Case "Erba Benedetta o Ambretta"
                PictureBox14.Image = New Bitmap(dir & "/erbabenedetta.jpg")

            Case "Erica"
                PictureBox14.Image = New Bitmap(dir & "/erica.jpg")

            Case "Eucalipto"
                PictureBox14.Image = New Bitmap(dir & "/eucalipto.jpg")

            Case "Fagiolo"
                PictureBox14.Image = New Bitmap(dir & "/fagiolo.jpg")

            Case "Finocchio"
                PictureBox14.Image = New Bitmap(dir & "/finocchio.jpg")

            Case "Fragola"
                PictureBox14.Image = New Bitmap(dir & "/fragola.jpg")

            Case "Frangola"
                PictureBox14.Image = New Bitmap(dir & "/frangola.jpg")

            Case "Frassino"
                PictureBox14.Image = New Bitmap(dir & "/frassino.jpg")

            Case "Frassinella o Limonella"
                PictureBox14.Image = New Bitmap(dir & "/frassinella.jpg")

            Case "Fumaria"
                PictureBox14.Image = New Bitmap(dir & "/fumaria.jpg")

            Case "Gelso"
                PictureBox14.Image = New Bitmap(dir & "/gelso.jpg")

            Case "Genziana"
                PictureBox14.Image = New Bitmap(dir & "/genziana.jpg")

            Case "Ginepro"
                PictureBox14.Image = New Bitmap(dir & "/ginepro.jpg")

            Case "Ginestra"
                PictureBox14.Image = New Bitmap(dir & "/ginestra.jpg")

            ' Only the first word becomes the file name here, and the same goes for Ginseng
            ' siberiano below. "Gingko biloba" therefore opens gingko.jpg.
            Case "Gingko biloba"
                PictureBox14.Image = New Bitmap(dir & "/gingko.jpg")

            Case "Ginseng siberiano"
                PictureBox14.Image = New Bitmap(dir & "/ginseng.jpg")

            Case "Gramigna"
                PictureBox14.Image = New Bitmap(dir & "/gramigna.jpg")

            Case "Grano o Frumento"
                PictureBox14.Image = New Bitmap(dir & "/grano.jpg")

            Case "Granturco o Granoturco"
                PictureBox14.Image = New Bitmap(dir & "/granturco.jpg")

            Case "Hamamelis"
                PictureBox14.Image = New Bitmap(dir & "/hamamelis.jpg")

            Case "Iperico"
                PictureBox14.Image = New Bitmap(dir & "/iperico.jpg")

            ' The file name shares nothing with the item text: "Ippocastano" opens
            ' castagnaindia.jpg. Searching the photo folder for the item text will not find this
            ' image.
            Case "Ippocastano"
                PictureBox14.Image = New Bitmap(dir & "/castagnaindia.jpg")

            Case "Jasione"
                PictureBox14.Image = New Bitmap(dir & "/jasione.jpg")

            Case "Lespedeza"
                PictureBox14.Image = New Bitmap(dir & "/lespedeza.jpg")

            Case "Limone"
                PictureBox14.Image = New Bitmap(dir & "/limone.jpg")

            Case "Luppolo"
                PictureBox14.Image = New Bitmap(dir & "/luppolo.jpg")

            Case "Maggiorana"
                PictureBox14.Image = New Bitmap(dir & "/maggiorana.jpg")

            Case "Malva"
                PictureBox14.Image = New Bitmap(dir & "/malva.jpg")

            Case "Marrobbio"
                PictureBox14.Image = New Bitmap(dir & "/marrobbio.jpg")

            Case "Melanzana"
                PictureBox14.Image = New Bitmap(dir & "/melanzana.jpg")

            Case "Meliloto"
                PictureBox14.Image = New Bitmap(dir & "/meliloto.jpg")

            Case "Melissa"
                PictureBox14.Image = New Bitmap(dir & "/melissa.jpg")

            Case "Melo"
                PictureBox14.Image = New Bitmap(dir & "/melo.jpg")

            ' The second word is dropped, so "Menta Piperita" opens menta.jpg. That keeps it
            ' separate from the Mentuccia entry that follows.
            Case "Menta Piperita"
                PictureBox14.Image = New Bitmap(dir & "/menta.jpg")

            ' Unlike the other "X o Y" items, this one is named after the second alternative.
            ' "Menta puleggia o Mentuccia" opens mentuccia.jpg.
            Case "Menta puleggia o Mentuccia"
                PictureBox14.Image = New Bitmap(dir & "/mentuccia.jpg")

            Case "Mercorella"
                PictureBox14.Image = New Bitmap(dir & "/mercorella.jpg")

            Case "Mirtillo"
                PictureBox14.Image = New Bitmap(dir & "/mirtillo.jpg")

            Case "Mughetto"
                PictureBox14.Image = New Bitmap(dir & "/mughetto.jpg")

            Case "Nespolo"
                PictureBox14.Image = New Bitmap(dir & "/nespolo.jpg")

            Case "Noce"
                PictureBox14.Image = New Bitmap(dir & "/noce.jpg")

            Case "Olivo"
                PictureBox14.Image = New Bitmap(dir & "/olivo.jpg")

            Case "Olmo"
                PictureBox14.Image = New Bitmap(dir & "/olmo.jpg")

            Case "Origano"
                PictureBox14.Image = New Bitmap(dir & "/origano.jpg")

            ' As with Menta Piperita, only the first word is used, so "Ortica Comune" opens
            ' ortica.jpg.
            Case "Ortica Comune"
                PictureBox14.Image = New Bitmap(dir & "/ortica.jpg")

            Case "Ortosifon"
                PictureBox14.Image = New Bitmap(dir & "/ortosifon.jpg")

            Case "Papaya"
                PictureBox14.Image = New Bitmap(dir & "/papaya.jpg")

            Case "Parietaria"
                PictureBox14.Image = New Bitmap(dir & "/parietaria.jpg")

            Case "Pero"
                PictureBox14.Image = New Bitmap(dir & "/pero.jpg")

            Case "Pervinca"
                PictureBox14.Image = New Bitmap(dir & "/pervinca.jpg")

            Case "Piantaggine"
                PictureBox14.Image = New Bitmap(dir & "/piantaggine.jpg")

            Case "Pilosella"
                PictureBox14.Image = New Bitmap(dir & "/pilosella.jpg")

            Case "Pimpinella"
                PictureBox14.Image = New Bitmap(dir & "/pimpinella.jpg")

            Case "Pino"
                PictureBox14.Image = New Bitmap(dir & "/pino.jpg")

            Case "Polmonaria"
                PictureBox14.Image = New Bitmap(dir & "/polmonaria.jpg")

            Case "Portulaca"
                PictureBox14.Image = New Bitmap(dir & "/portulaca.jpg")

            Case "Prezzemolo"
                PictureBox14.Image = New Bitmap(dir & "/prezzemolo.jpg")

            Case "Primula"
                PictureBox14.Image = New Bitmap(dir & "/primula.jpg")

            Case "Pungitopo"
                PictureBox14.Image = New Bitmap(dir & "/pungitopo.jpg")

            Case "Quercia"
                PictureBox14.Image = New Bitmap(dir & "/quercia.jpg")

            Case "Rabarbaro"
                PictureBox14.Image = New Bitmap(dir & "/rabarbaro.jpg")

            Case "Rafano"
                PictureBox14.Image = New Bitmap(dir & "/rafano.jpg")

            Case "Raperonzolo"
                PictureBox14.Image = New Bitmap(dir & "/raperonzolo.jpg")

            Case "Regina dei prati"
                PictureBox14.Image = New Bitmap(dir & "/reginadeiprati.jpg")

            Case "Ricino"
                PictureBox14.Image = New Bitmap(dir & "/ricino.jpg")

            Case "Romice"
                PictureBox14.Image = New Bitmap(dir & "/romice.jpg")

            Case "Rosa Canina"
                PictureBox14.Image = New Bitmap(dir & "/rosacanina.jpg")

            Case "Rosmarino"
                PictureBox14.Image = New Bitmap(dir & "/rosmarino.jpg")

            Case "Rovere"
                PictureBox14.Image = New Bitmap(dir & "/rovere.jpg")

            Case "Rovo"
                PictureBox14.Image = New Bitmap(dir & "/rovo.jpg")

            Case "Ruta"
                PictureBox14.Image = New Bitmap(dir & "/ruta.jpg")

            Case "Salicaria"
                PictureBox14.Image = New Bitmap(dir & "/salicaria.jpg")

            Case "Salice"
                PictureBox14.Image = New Bitmap(dir & "/salice.jpg")

            Case "Salvia"
                PictureBox14.Image = New Bitmap(dir & "/salvia.jpg")

            ' "Salvia" and "Salvia Verbenaca" are separate exact matches, so the shorter label
            ' never catches the longer item. The longer one opens salviaverbenaca.jpg.
            Case "Salvia Verbenaca"
                PictureBox14.Image = New Bitmap(dir & "/salviaverbenaca.jpg")

            Case "Sambuco"
                PictureBox14.Image = New Bitmap(dir & "/sambuco.jpg")

            Case "Saponaria"
                PictureBox14.Image = New Bitmap(dir & "/saponaria.jpg")

            Case "Senape nera"
                PictureBox14.Image = New Bitmap(dir & "/senapenera.jpg")

            Case "Serpillo o Pepolino"
                PictureBox14.Image = New Bitmap(dir & "/serpillo.jpg")

            ' Only the last word of "Sigillo di Salomone" is kept, giving salomone.jpg.
            Case "Sigillo di Salomone"
                PictureBox14.Image = New Bitmap(dir & "/salomone.jpg")

            Case "Soia"
                PictureBox14.Image = New Bitmap(dir & "/soia.jpg")

            Case "Sorbo"
                PictureBox14.Image = New Bitmap(dir & "/sorbo.jpg")

            Case "Spinacio"
                PictureBox14.Image = New Bitmap(dir & "/spinacio.jpg")

            Case "Stramonio"
                PictureBox14.Image = New Bitmap(dir & "/stramonio.jpg")

            Case "Tanaceto"
                PictureBox14.Image = New Bitmap(dir & "/tanaceto.jpg")

            Case "Tarassaco"
                PictureBox14.Image = New Bitmap(dir & "/tarassaco.jpg")

            Case "Tiglio"
                PictureBox14.Image = New Bitmap(dir & "/tiglio.jpg")

            Case "Timo"
                PictureBox14.Image = New Bitmap(dir & "/timo.jpg")

            Case "Tormentilla o Potentilla"
                PictureBox14.Image = New Bitmap(dir & "/tormentilla.jpg")

            Case "Trombone"
                PictureBox14.Image = New Bitmap(dir & "/trombone.jpg")

            Case "Tuia"
                PictureBox14.Image = New Bitmap(dir & "/tuia.jpg")

            Case "Uva Spina"
                PictureBox14.Image = New Bitmap(dir & "/uvaspina.jpg")

            Case "Uva ursina"
                PictureBox14.Image = New Bitmap(dir & "/uvaursina.jpg")

            Case "Verbasco"
                PictureBox14.Image = New Bitmap(dir & "/verbasco.jpg")

            Case "Verbena"
                PictureBox14.Image = New Bitmap(dir & "/verbena.jpg")

            ' The space and the apostrophe are both dropped, so "Verga d'Oro" opens vergadoro.jpg.
            Case "Verga d'Oro"
                PictureBox14.Image = New Bitmap(dir & "/vergadoro.jpg")

            Case "Veronica"
                PictureBox14.Image = New Bitmap(dir & "/veronica.jpg")

            Case "Viburno o Pallone di Maggio"
                PictureBox14.Image = New Bitmap(dir & "/viburno.jpg")

            ' "Viola del pensiero" opens viola.jpg, while "Viola Mammola" below opens
            ' violamammola.jpg. The two photos therefore use different files.
            Case "Viola del pensiero"
                PictureBox14.Image = New Bitmap(dir & "/viola.jpg")

            Case "Viola Mammola"
                PictureBox14.Image = New Bitmap(dir & "/violamammola.jpg")

            Case "Vischio"
                PictureBox14.Image = New Bitmap(dir & "/vischio.jpg")

            Case "Vitalba"
                PictureBox14.Image = New Bitmap(dir & "/vitalba.jpg")

            Case "Vite"
                PictureBox14.Image = New Bitmap(dir & "/vite.jpg")

            ' This is the last branch, and there is no Case Else. Any item text not listed,
            ' including one added to the combo box without a matching branch here, leaves the
            ' previous photo shown and its Bitmap undisposed.
            Case "Zenzero"
                PictureBox14.Image = New Bitmap(dir & "/zenzero.jpg")

        End Select
        ' The old image is disposed only after the picture box holds its replacement, so the
        ' control never paints a disposed image. When no Case matched, Image is still the old
        ' object, and the identity check keeps it from being disposed while on screen.
        ' Re-selecting the same plant still loads a fresh Bitmap and disposes the previous one. If
        ' a Bitmap constructor throws, this line is never reached, and the old image stays
        ' displayed.
        If old IsNot Nothing AndAlso old IsNot PictureBox14.Image Then old.Dispose()
    End Sub

End Class
