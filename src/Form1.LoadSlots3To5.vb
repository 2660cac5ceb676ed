Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores preset 3 onto the form: all 66 book check boxes from syo3, then the three
    ''' text/value pairs and d2 from l31 to l37. lode4 and lode5 repeat exactly these steps for
    ''' presets 4 and 5, so any change here must be made in all three methods.
    ''' </summary>
    Public Sub lode3()
        ' Only the exact value 1 ticks a box. A value of 0, or any other number such as 2 or -1,
        ' clears it. Every box is set in one branch or the other, so loading a preset replaces the
        ' whole previous selection rather than adding to it.
        If syo3(0) = 1 Then
            ' Assigning Checked raises the box's CheckedChanged event only when the state actually
            ' changes. A handler on souseiki would therefore run right here, while the other 65
            ' boxes and all the text and value fields still show the previous selection.
            souseiki.Checked = True
        Else
            souseiki.Checked = False
        End If
        ' Entries are read strictly from index 0 upward. If reading one fails, for example at
        ' index 30, the method stops there. Boxes 0 to 29 already show preset 3, while the later
        ' boxes and every field keep what the form showed before.
        If syo3(1) = 1 Then
            syutuejiputoki.Checked = True
        Else
            syutuejiputoki.Checked = False
        End If
        If syo3(2) = 1 Then
            rebiki.Checked = True
        Else
            rebiki.Checked = False
        End If
        ' The index is written literally in each block. Moving a block changes only when its box
        ' is set, never which entry it reads, so minnsuuki reads index 3 wherever its block sits.
        If syo3(3) = 1 Then
            minnsuuki.Checked = True
        Else
            minnsuuki.Checked = False
        End If
        If syo3(4) = 1 Then
            sinnmeiki.Checked = True
        Else
            sinnmeiki.Checked = False
        End If
        If syo3(5) = 1 Then
            yosyuaki.Checked = True
        Else
            yosyuaki.Checked = False
        End If
        ' Each box reads only its own entry. Two presets that differ only at index 6 therefore
        ' produce forms that differ only in sabakibitonosyo.
        If syo3(6) = 1 Then
            sabakibitonosyo.Checked = True
        Else
            sabakibitonosyo.Checked = False
        End If
        If syo3(7) = 1 Then
            rutuki.Checked = True
        Else
            rutuki.Checked = False
        End If
        ' samuerukidaiiti and samuerukidaini take neighbouring indices 8 and 9. Every pair in the
        ' list ending in daiiti and daini keeps that order, so the daiiti box always has the lower
        ' index of its pair.
        If syo3(8) = 1 Then
            samuerukidaiiti.Checked = True
        Else
            samuerukidaiiti.Checked = False
        End If
        If syo3(9) = 1 Then
            samuerukidaini.Checked = True
        Else
            samuerukidaini.Checked = False
        End If
        If syo3(10) = 1 Then
            retuoukidaiiti.Checked = True
        Else
            retuoukidaiiti.Checked = False
        End If
        If syo3(11) = 1 Then
            retuoukidaini.Checked = True
        Else
            retuoukidaini.Checked = False
        End If
        ' The pair at 12 and 13 follows straight after the pairs at 8 and 9 and at 10 and 11, so
        ' indices 8 to 13 hold three such pairs in a row. An entry shifted by one here lands in
        ' the other box of the same pair or in a box of the next pair.
        If syo3(12) = 1 Then
            rekidaidaiiti.Checked = True
        Else
            rekidaidaiiti.Checked = False
        End If
        If syo3(13) = 1 Then
            rekidaidaini.Checked = True
        Else
            rekidaidaini.Checked = False
        End If
        If syo3(14) = 1 Then
            ezuraki.Checked = True
        Else
            ezuraki.Checked = False
        End If
        ' Loading the same preset twice leaves every box as the first load did, because each state
        ' depends only on the entry read here. With no state changing, no CheckedChanged event
        ' fires the second time.
        If syo3(15) = 1 Then
            nehemiyaki.Checked = True
        Else
            nehemiyaki.Checked = False
        End If
        If syo3(16) = 1 Then
            esuteruki.Checked = True
        Else
            esuteruki.Checked = False
        End If
        If syo3(17) = 1 Then
            yobuki.Checked = True
        Else
            yobuki.Checked = False
        End If
        ' To find the entry behind a box, count blocks from souseiki at 0. sihenn is the
        ' nineteenth block, so it reads syo3(18), which is also the index it uses in lode4 and
        ' lode5.
        If syo3(18) = 1 Then
            sihenn.Checked = True
        Else
            sihenn.Checked = False
        End If
        If syo3(19) = 1 Then
            sinngenn.Checked = True
        Else
            sinngenn.Checked = False
        End If
        If syo3(20) = 1 Then
            denndounosyo.Checked = True
        Else
            denndounosyo.Checked = False
        End If
        ' Nothing here checks which box an entry was meant for, only its position. A preset whose
        ' entries were filled in a different order would tick the wrong boxes without any error.
        If syo3(21) = 1 Then
            soromonnnouta.Checked = True
        Else
            soromonnnouta.Checked = False
        End If
        If syo3(22) = 1 Then
            izayasyo.Checked = True
        Else
            izayasyo.Checked = False
        End If
        If syo3(23) = 1 Then
            eremiyasyo.Checked = True
        Else
            eremiyasyo.Checked = False
        End If
        If syo3(24) = 1 Then
            aika.Checked = True
        Else
            aika.Checked = False
        End If
        ' ezekierusyo at 25 and danierusyo at 26 are adjacent. A value stored one place too far,
        ' at 26 instead of 25, ticks danierusyo and leaves ezekierusyo cleared.
        If syo3(25) = 1 Then
            ezekierusyo.Checked = True
        Else
            ezekierusyo.Checked = False
        End If
        If syo3(26) = 1 Then
            danierusyo.Checked = True
        Else
            danierusyo.Checked = False
        End If
        ' Indices 27 to 38 run from hoseasyo to marakisyo with one box each and no pairs, so
        ' twelve consecutive entries drive twelve consecutive blocks.
        If syo3(27) = 1 Then
            hoseasyo.Checked = True
        Else
            hoseasyo.Checked = False
        End If
        If syo3(28) = 1 Then
            yoerusyo.Checked = True
        Else
            yoerusyo.Checked = False
        End If
        If syo3(29) = 1 Then
            amosusyo.Checked = True
        Else
            amosusyo.Checked = False
        End If
        If syo3(30) = 1 Then
            obadeyasyo.Checked = True
        Else
            obadeyasyo.Checked = False
        End If
        If syo3(31) = 1 Then
            yonasyo.Checked = True
        Else
            yonasyo.Checked = False
        End If
        ' The entries are compared one at a time with no running count. The method ticks as many
        ' boxes as there are entries equal to 1 among indices 0 to 65, from none up to all 66.
        If syo3(32) = 1 Then
            mikasyo.Checked = True
        Else
            mikasyo.Checked = False
        End If
        If syo3(33) = 1 Then
            nahomusyo.Checked = True
        Else
            nahomusyo.Checked = False
        End If
        If syo3(34) = 1 Then
            habakukusyo.Checked = True
        Else
            habakukusyo.Checked = False
        End If
        If syo3(35) = 1 Then
            zepaniyasyo.Checked = True
        Else
            zepaniyasyo.Checked = False
        End If
        If syo3(36) = 1 Then
            hagaisyo.Checked = True
        Else
            hagaisyo.Checked = False
        End If
        If syo3(37) = 1 Then
            zekariyasyo.Checked = True
        Else
            zekariyasyo.Checked = False
        End If
        If syo3(38) = 1 Then
            marakisyo.Checked = True
        Else
            marakisyo.Checked = False
        End If
        ' The pattern stays unchanged from index 39 to the end, with no gaps in the numbering.
        If syo3(39) = 1 Then
            matai.Checked = True
        Else
            matai.Checked = False
        End If
        ' matai at 39 is set before maruko at 40. A CheckedChanged handler on matai therefore runs
        ' while maruko still shows the previous preset's state.
        If syo3(40) = 1 Then
            maruko.Checked = True
        Else
            maruko.Checked = False
        End If
        If syo3(41) = 1 Then
            ruka.Checked = True
        Else
            ruka.Checked = False
        End If
        ' yohane at index 42 is a separate box from yohanedaiiti, yohanedaini and yohanedaisann at
        ' 61 to 63. A value placed at 42 ticks yohane only and leaves those three boxes to their
        ' own entries.
        If syo3(42) = 1 Then
            yohane.Checked = True
        Else
            yohane.Checked = False
        End If
        If syo3(43) = 1 Then
            sito.Checked = True
        Else
            sito.Checked = False
        End If
        If syo3(44) = 1 Then
            rouma.Checked = True
        Else
            rouma.Checked = False
        End If
        ' korinntodaiiti and korinntodaini at 45 and 46 form another daiiti and daini pair, read
        ' lower index first like the pairs from 8 to 13.
        If syo3(45) = 1 Then
            korinntodaiiti.Checked = True
        Else
            korinntodaiiti.Checked = False
        End If
        If syo3(46) = 1 Then
            korinntodaini.Checked = True
        Else
            korinntodaini.Checked = False
        End If
        If syo3(47) = 1 Then
            garatea.Checked = True
        Else
            garatea.Checked = False
        End If
        If syo3(48) = 1 Then
            ehulesosu.Checked = True
        Else
            ehulesosu.Checked = False
        End If
        If syo3(49) = 1 Then
            huliripi.Checked = True
        Else
            huliripi.Checked = False
        End If
        If syo3(50) = 1 Then
            korosai.Checked = True
        Else
            korosai.Checked = False
        End If
        ' Indices 51 to 54 hold two pairs back to back: tesaronikedaiiti and tesaronikedaini, then
        ' temotedaiiti and temotedaini. An entry off by one at 52 or 53 moves a tick from one pair
        ' into the other.
        If syo3(51) = 1 Then
            tesaronikedaiiti.Checked = True
        Else
            tesaronikedaiiti.Checked = False
        End If
        If syo3(52) = 1 Then
            tesaronikedaini.Checked = True
        Else
            tesaronikedaini.Checked = False
        End If
        If syo3(53) = 1 Then
            temotedaiiti.Checked = True
        Else
            temotedaiiti.Checked = False
        End If
        If syo3(54) = 1 Then
            temotedaini.Checked = True
        Else
            temotedaini.Checked = False
        End If
        If syo3(55) = 1 Then
            tetosu.Checked = True
        Else
            tetosu.Checked = False
        End If
        If syo3(56) = 1 Then
            huliremonn.Checked = True
        Else
            huliremonn.Checked = False
        End If
        If syo3(57) = 1 Then
            heburai.Checked = True
        Else
            heburai.Checked = False
        End If
        If syo3(58) = 1 Then
            yakobu.Checked = True
        Else
            yakobu.Checked = False
        End If
        ' peterodaiiti and peterodaini at 59 and 60 are followed at once by the three yohanedai
        ' boxes at 61, 62 and 63, the only group of three in the list.
        If syo3(59) = 1 Then
            peterodaiiti.Checked = True
        Else
            peterodaiiti.Checked = False
        End If
        If syo3(60) = 1 Then
            peterodaini.Checked = True
        Else
            peterodaini.Checked = False
        End If
        If syo3(61) = 1 Then
            yohanedaiiti.Checked = True
        Else
            yohanedaiiti.Checked = False
        End If
        If syo3(62) = 1 Then
            yohanedaini.Checked = True
        Else
            yohanedaini.Checked = False
        End If
        If syo3(63) = 1 Then
            yohanedaisann.Checked = True
        Else
            yohanedaisann.Checked = False
        End If
        ' If syo3 holds only 65 entries, yuda is the last box set. The read of index 65 below then
        ' fails, keiji keeps its old state, and the text and value fields are never assigned.
        If syo3(64) = 1 Then
            yuda.Checked = True
        Else
            yuda.Checked = False
        End If
        ' 65 is the last index. A box added after it needs index 66 in syo3, syo4 and syo5 and a
        ' matching block in all three methods.
        If syo3(65) = 1 Then
            keiji.Checked = True
        Else
            keiji.Checked = False
        End If
        ' The text and value fields are assigned only after every book box has been set. Anything
        ' reacting to these fields therefore sees the new book selection. In l31 to l37, the first
        ' digit is the preset number and the second is the field position. Positions 1, 3 and 5 go
        ' to c1, c2 and c3 Text, positions 2, 4 and 6 go to n1, n2 and n3 Value, and position 7
        ' goes to d2. For example, l34 is preset 3's fourth field and lands in n2.Value.
        c1.Text = l31
        ' Each text is assigned before its value, so c1 and n1 are both final before c2 changes. A
        ' handler on n1 that reads c2 would still see the previous preset's text.
        n1.Value = l32
        c2.Text = l33
        n2.Value = l34
        c3.Text = l35
        ' If this assignment throws, d2 keeps its previous value, since it is reached only
        ' afterwards. The boxes and the first five fields already show preset 3 at that point.
        n3.Value = l36
        ' d2 is set last, from position 7 of the preset.
        d2.Value = l37
    End Sub
    ''' <summary>
    ''' Restores preset 4 by the same rules as lode3, reading syo4 and l41 to l47.
    ''' </summary>
    Public Sub lode4()
        ' syo4 must also hold at least 66 entries, and only the value 1 ticks a box. Index n maps
        ' to the same box as syo3(n).
        If syo4(0) = 1 Then
            ' lode4 never reads syo3 or l31 to l37, and it sets every box and field that lode3
            ' sets. Once it finishes after lode3, nothing of preset 3 is left on the form.
            souseiki.Checked = True
        Else
            souseiki.Checked = False
        End If
        If syo4(1) = 1 Then
            syutuejiputoki.Checked = True
        Else
            syutuejiputoki.Checked = False
        End If
        ' For example, if syo4 holds 1 only at indices 0 and 2, this method leaves souseiki and
        ' rebiki ticked and the other 64 boxes cleared.
        If syo4(2) = 1 Then
            rebiki.Checked = True
        Else
            rebiki.Checked = False
        End If
        If syo4(3) = 1 Then
            minnsuuki.Checked = True
        Else
            minnsuuki.Checked = False
        End If
        ' sinnmeiki reads index 4 in all three methods. If the index is edited in one method but
        ' not the others, that preset ticks a different box from the other two for the same entry
        ' list.
        If syo4(4) = 1 Then
            sinnmeiki.Checked = True
        Else
            sinnmeiki.Checked = False
        End If
        If syo4(5) = 1 Then
            yosyuaki.Checked = True
        Else
            yosyuaki.Checked = False
        End If
        If syo4(6) = 1 Then
            sabakibitonosyo.Checked = True
        Else
            sabakibitonosyo.Checked = False
        End If
        If syo4(7) = 1 Then
            rutuki.Checked = True
        Else
            rutuki.Checked = False
        End If
        If syo4(8) = 1 Then
            samuerukidaiiti.Checked = True
        Else
            samuerukidaiiti.Checked = False
        End If
        If syo4(9) = 1 Then
            samuerukidaini.Checked = True
        Else
            samuerukidaini.Checked = False
        End If
        ' retuoukidaiiti and retuoukidaini read 10 and 11 here, the same positions they use with
        ' syo3 and syo5, so the pair order from lode3 carries over unchanged.
        If syo4(10) = 1 Then
            retuoukidaiiti.Checked = True
        Else
            retuoukidaiiti.Checked = False
        End If
        If syo4(11) = 1 Then
            retuoukidaini.Checked = True
        Else
            retuoukidaini.Checked = False
        End If
        If syo4(12) = 1 Then
            rekidaidaiiti.Checked = True
        Else
            rekidaidaiiti.Checked = False
        End If
        If syo4(13) = 1 Then
            rekidaidaini.Checked = True
        Else
            rekidaidaini.Checked = False
        End If
        ' Indices 14, 15 and 16 match lode3. The same entry list loaded into syo3 or syo4
        ' therefore ticks the same three boxes here: ezuraki, nehemiyaki and esuteruki.
        If syo4(14) = 1 Then
            ezuraki.Checked = True
        Else
            ezuraki.Checked = False
        End If
        If syo4(15) = 1 Then
            nehemiyaki.Checked = True
        Else
            nehemiyaki.Checked = False
        End If
        If syo4(16) = 1 Then
            esuteruki.Checked = True
        Else
            esuteruki.Checked = False
        End If
        If syo4(17) = 1 Then
            yobuki.Checked = True
        Else
            yobuki.Checked = False
        End If
        If syo4(18) = 1 Then
            sihenn.Checked = True
        Else
            sihenn.Checked = False
        End If
        If syo4(19) = 1 Then
            sinngenn.Checked = True
        Else
            sinngenn.Checked = False
        End If
        If syo4(20) = 1 Then
            denndounosyo.Checked = True
        Else
            denndounosyo.Checked = False
        End If
        ' A value of 0 at index 21 clears soromonnnouta even if preset 3 had just ticked it, since
        ' the Else branch runs whenever the entry is not 1.
        If syo4(21) = 1 Then
            soromonnnouta.Checked = True
        Else
            soromonnnouta.Checked = False
        End If
        If syo4(22) = 1 Then
            izayasyo.Checked = True
        Else
            izayasyo.Checked = False
        End If
        If syo4(23) = 1 Then
            eremiyasyo.Checked = True
        Else
            eremiyasyo.Checked = False
        End If
        If syo4(24) = 1 Then
            aika.Checked = True
        Else
            aika.Checked = False
        End If
        If syo4(25) = 1 Then
            ezekierusyo.Checked = True
        Else
            ezekierusyo.Checked = False
        End If
        If syo4(26) = 1 Then
            danierusyo.Checked = True
        Else
            danierusyo.Checked = False
        End If
        If syo4(27) = 1 Then
            hoseasyo.Checked = True
        Else
            hoseasyo.Checked = False
        End If
        ' As in lode3, a failing read stops the method part way. A failure at index 28 here leaves
        ' boxes 0 to 27 showing preset 4 and the rest still showing whatever came before.
        If syo4(28) = 1 Then
            yoerusyo.Checked = True
        Else
            yoerusyo.Checked = False
        End If
        If syo4(29) = 1 Then
            amosusyo.Checked = True
        Else
            amosusyo.Checked = False
        End If
        If syo4(30) = 1 Then
            obadeyasyo.Checked = True
        Else
            obadeyasyo.Checked = False
        End If
        If syo4(31) = 1 Then
            yonasyo.Checked = True
        Else
            yonasyo.Checked = False
        End If
        If syo4(32) = 1 Then
            mikasyo.Checked = True
        Else
            mikasyo.Checked = False
        End If
        If syo4(33) = 1 Then
            nahomusyo.Checked = True
        Else
            nahomusyo.Checked = False
        End If
        If syo4(34) = 1 Then
            habakukusyo.Checked = True
        Else
            habakukusyo.Checked = False
        End If
        If syo4(35) = 1 Then
            zepaniyasyo.Checked = True
        Else
            zepaniyasyo.Checked = False
        End If
        If syo4(36) = 1 Then
            hagaisyo.Checked = True
        Else
            hagaisyo.Checked = False
        End If
        If syo4(37) = 1 Then
            zekariyasyo.Checked = True
        Else
            zekariyasyo.Checked = False
        End If
        If syo4(38) = 1 Then
            marakisyo.Checked = True
        Else
            marakisyo.Checked = False
        End If
        If syo4(39) = 1 Then
            matai.Checked = True
        Else
            matai.Checked = False
        End If
        If syo4(40) = 1 Then
            maruko.Checked = True
        Else
            maruko.Checked = False
        End If
        If syo4(41) = 1 Then
            ruka.Checked = True
        Else
            ruka.Checked = False
        End If
        ' The blocks are in the same order as in lode3, so CheckedChanged handlers, if any, fire
        ' in the same box order for every preset.
        If syo4(42) = 1 Then
            yohane.Checked = True
        Else
            yohane.Checked = False
        End If
        If syo4(43) = 1 Then
            sito.Checked = True
        Else
            sito.Checked = False
        End If
        If syo4(44) = 1 Then
            rouma.Checked = True
        Else
            rouma.Checked = False
        End If
        If syo4(45) = 1 Then
            korinntodaiiti.Checked = True
        Else
            korinntodaiiti.Checked = False
        End If
        If syo4(46) = 1 Then
            korinntodaini.Checked = True
        Else
            korinntodaini.Checked = False
        End If
        If syo4(47) = 1 Then
            garatea.Checked = True
        Else
            garatea.Checked = False
        End If
        If syo4(48) = 1 Then
            ehulesosu.Checked = True
        Else
            ehulesosu.Checked = False
        End If
        ' huliripi reads index 49 in every method, between ehulesosu at 48 and korosai at 50.
        If syo4(49) = 1 Then
            huliripi.Checked = True
        Else
            huliripi.Checked = False
        End If
        If syo4(50) = 1 Then
            korosai.Checked = True
        Else
            korosai.Checked = False
        End If
        If syo4(51) = 1 Then
            tesaronikedaiiti.Checked = True
        Else
            tesaronikedaiiti.Checked = False
        End If
        If syo4(52) = 1 Then
            tesaronikedaini.Checked = True
        Else
            tesaronikedaini.Checked = False
        End If
        If syo4(53) = 1 Then
            temotedaiiti.Checked = True
        Else
            temotedaiiti.Checked = False
        End If
        If syo4(54) = 1 Then
            temotedaini.Checked = True
        Else
            temotedaini.Checked = False
        End If
        If syo4(55) = 1 Then
            tetosu.Checked = True
        Else
            tetosu.Checked = False
        End If
        If syo4(56) = 1 Then
            huliremonn.Checked = True
        Else
            huliremonn.Checked = False
        End If
        If syo4(57) = 1 Then
            heburai.Checked = True
        Else
            heburai.Checked = False
        End If
        If syo4(58) = 1 Then
            yakobu.Checked = True
        Else
            yakobu.Checked = False
        End If
        If syo4(59) = 1 Then
            peterodaiiti.Checked = True
        Else
            peterodaiiti.Checked = False
        End If
        If syo4(60) = 1 Then
            peterodaini.Checked = True
        Else
            peterodaini.Checked = False
        End If
        If syo4(61) = 1 Then
            yohanedaiiti.Checked = True
        Else
            yohanedaiiti.Checked = False
        End If
        If syo4(62) = 1 Then
            yohanedaini.Checked = True
        Else
            yohanedaini.Checked = False
        End If
        If syo4(63) = 1 Then
            yohanedaisann.Checked = True
        Else
            yohanedaisann.Checked = False
        End If
        If syo4(64) = 1 Then
            yuda.Checked = True
        Else
            yuda.Checked = False
        End If
        ' keiji at 65 is the last box here too. A syo4 shorter than 66 entries fails before any of
        ' l41 to l47 reach the form.
        If syo4(65) = 1 Then
            keiji.Checked = True
        Else
            keiji.Checked = False
        End If
        ' Same field layout as preset 3. For example, l42 is position 2 and goes to n1.Value, and
        ' l47 goes to d2.
        c1.Text = l41
        ' Positions match lode3 one for one, so l42 fills n1 just as l32 does. Whatever fills l41
        ' to l47 has to use the same seven positions as l31 to l37.
        n1.Value = l42
        c2.Text = l43
        n2.Value = l44
        c3.Text = l45
        n3.Value = l46
        ' d2 is again set last. If any earlier assignment in this method throws, d2 keeps the
        ' value of whatever was loaded before.
        d2.Value = l47
    End Sub
    ''' <summary>
    ''' Restores preset 5 by the same rules as lode3, reading syo5 and l51 to l57.
    ''' </summary>
    Public Sub lode5()
        ' syo5 must hold at least 66 entries, and any value other than 1 clears the box. Index n
        ' maps to the same box as in the other two presets.
        If syo5(0) = 1 Then
            ' lode5 sets the same 66 boxes and seven fields as lode3 and lode4. Whichever of the
            ' three finishes last decides the whole form, no matter which ran before it.
            souseiki.Checked = True
        Else
            souseiki.Checked = False
        End If
        If syo5(1) = 1 Then
            syutuejiputoki.Checked = True
        Else
            syutuejiputoki.Checked = False
        End If
        ' For example, with syo5 holding 2 at index 2, rebiki is cleared, not ticked, because the
        ' test is equality with 1 rather than any nonzero value.
        If syo5(2) = 1 Then
            rebiki.Checked = True
        Else
            rebiki.Checked = False
        End If
        If syo5(3) = 1 Then
            minnsuuki.Checked = True
        Else
            minnsuuki.Checked = False
        End If
        If syo5(4) = 1 Then
            sinnmeiki.Checked = True
        Else
            sinnmeiki.Checked = False
        End If
        If syo5(5) = 1 Then
            yosyuaki.Checked = True
        Else
            yosyuaki.Checked = False
        End If
        If syo5(6) = 1 Then
            sabakibitonosyo.Checked = True
        Else
            sabakibitonosyo.Checked = False
        End If
        ' rutuki at 7 is the last single box before the pairs starting at 8. An entry meant for
        ' rutuki but placed one index later ticks samuerukidaiiti instead.
        If syo5(7) = 1 Then
            rutuki.Checked = True
        Else
            rutuki.Checked = False
        End If
        If syo5(8) = 1 Then
            samuerukidaiiti.Checked = True
        Else
            samuerukidaiiti.Checked = False
        End If
        If syo5(9) = 1 Then
            samuerukidaini.Checked = True
        Else
            samuerukidaini.Checked = False
        End If
        If syo5(10) = 1 Then
            retuoukidaiiti.Checked = True
        Else
            retuoukidaiiti.Checked = False
        End If
        If syo5(11) = 1 Then
            retuoukidaini.Checked = True
        Else
            retuoukidaini.Checked = False
        End If
        If syo5(12) = 1 Then
            rekidaidaiiti.Checked = True
        Else
            rekidaidaiiti.Checked = False
        End If
        ' rekidaidaini at 13 closes the run of three pairs from 8 to 13. The next block, ezuraki
        ' at 14, is a single box again.
        If syo5(13) = 1 Then
            rekidaidaini.Checked = True
        Else
            rekidaidaini.Checked = False
        End If
        If syo5(14) = 1 Then
            ezuraki.Checked = True
        Else
            ezuraki.Checked = False
        End If
        If syo5(15) = 1 Then
            nehemiyaki.Checked = True
        Else
            nehemiyaki.Checked = False
        End If
        If syo5(16) = 1 Then
            esuteruki.Checked = True
        Else
            esuteruki.Checked = False
        End If
        If syo5(17) = 1 Then
            yobuki.Checked = True
        Else
            yobuki.Checked = False
        End If
        If syo5(18) = 1 Then
            sihenn.Checked = True
        Else
            sihenn.Checked = False
        End If
        If syo5(19) = 1 Then
            sinngenn.Checked = True
        Else
            sinngenn.Checked = False
        End If
        If syo5(20) = 1 Then
            denndounosyo.Checked = True
        Else
            denndounosyo.Checked = False
        End If
        If syo5(21) = 1 Then
            soromonnnouta.Checked = True
        Else
            soromonnnouta.Checked = False
        End If
        If syo5(22) = 1 Then
            izayasyo.Checked = True
        Else
            izayasyo.Checked = False
        End If
        If syo5(23) = 1 Then
            eremiyasyo.Checked = True
        Else
            eremiyasyo.Checked = False
        End If
        If syo5(24) = 1 Then
            aika.Checked = True
        Else
            aika.Checked = False
        End If
        If syo5(25) = 1 Then
            ezekierusyo.Checked = True
        Else
            ezekierusyo.Checked = False
        End If
        If syo5(26) = 1 Then
            danierusyo.Checked = True
        Else
            danierusyo.Checked = False
        End If
        If syo5(27) = 1 Then
            hoseasyo.Checked = True
        Else
            hoseasyo.Checked = False
        End If
        If syo5(28) = 1 Then
            yoerusyo.Checked = True
        Else
            yoerusyo.Checked = False
        End If
        If syo5(29) = 1 Then
            amosusyo.Checked = True
        Else
            amosusyo.Checked = False
        End If
        If syo5(30) = 1 Then
            obadeyasyo.Checked = True
        Else
            obadeyasyo.Checked = False
        End If
        ' If syo5 held the same entries as syo3 index by index, lode5 and lode3 would tick
        ' identical boxes, since both compare the same index with 1 for the same box.
        If syo5(31) = 1 Then
            yonasyo.Checked = True
        Else
            yonasyo.Checked = False
        End If
        If syo5(32) = 1 Then
            mikasyo.Checked = True
        Else
            mikasyo.Checked = False
        End If
        If syo5(33) = 1 Then
            nahomusyo.Checked = True
        Else
            nahomusyo.Checked = False
        End If
        If syo5(34) = 1 Then
            habakukusyo.Checked = True
        Else
            habakukusyo.Checked = False
        End If
        If syo5(35) = 1 Then
            zepaniyasyo.Checked = True
        Else
            zepaniyasyo.Checked = False
        End If
        If syo5(36) = 1 Then
            hagaisyo.Checked = True
        Else
            hagaisyo.Checked = False
        End If
        If syo5(37) = 1 Then
            zekariyasyo.Checked = True
        Else
            zekariyasyo.Checked = False
        End If
        If syo5(38) = 1 Then
            marakisyo.Checked = True
        Else
            marakisyo.Checked = False
        End If
        If syo5(39) = 1 Then
            matai.Checked = True
        Else
            matai.Checked = False
        End If
        If syo5(40) = 1 Then
            maruko.Checked = True
        Else
            maruko.Checked = False
        End If
        If syo5(41) = 1 Then
            ruka.Checked = True
        Else
            ruka.Checked = False
        End If
        ' yohane at 42 is still distinct from the yohanedai group at 61 to 63. Editing one of
        ' these blocks does not affect the other three boxes.
        If syo5(42) = 1 Then
            yohane.Checked = True
        Else
            yohane.Checked = False
        End If
        If syo5(43) = 1 Then
            sito.Checked = True
        Else
            sito.Checked = False
        End If
        If syo5(44) = 1 Then
            rouma.Checked = True
        Else
            rouma.Checked = False
        End If
        If syo5(45) = 1 Then
            korinntodaiiti.Checked = True
        Else
            korinntodaiiti.Checked = False
        End If
        If syo5(46) = 1 Then
            korinntodaini.Checked = True
        Else
            korinntodaini.Checked = False
        End If
        If syo5(47) = 1 Then
            garatea.Checked = True
        Else
            garatea.Checked = False
        End If
        If syo5(48) = 1 Then
            ehulesosu.Checked = True
        Else
            ehulesosu.Checked = False
        End If
        If syo5(49) = 1 Then
            huliripi.Checked = True
        Else
            huliripi.Checked = False
        End If
        If syo5(50) = 1 Then
            korosai.Checked = True
        Else
            korosai.Checked = False
        End If
        If syo5(51) = 1 Then
            tesaronikedaiiti.Checked = True
        Else
            tesaronikedaiiti.Checked = False
        End If
        If syo5(52) = 1 Then
            tesaronikedaini.Checked = True
        Else
            tesaronikedaini.Checked = False
        End If
        ' temotedaiiti at 53 and temotedaini at 54 come right after the tesaronike pair at 51 and
        ' 52, the same placement as in the other two methods.
        If syo5(53) = 1 Then
            temotedaiiti.Checked = True
        Else
            temotedaiiti.Checked = False
        End If
        If syo5(54) = 1 Then
            temotedaini.Checked = True
        Else
            temotedaini.Checked = False
        End If
        If syo5(55) = 1 Then
            tetosu.Checked = True
        Else
            tetosu.Checked = False
        End If
        If syo5(56) = 1 Then
            huliremonn.Checked = True
        Else
            huliremonn.Checked = False
        End If
        If syo5(57) = 1 Then
            heburai.Checked = True
        Else
            heburai.Checked = False
        End If
        ' yakobu at 58 is the last single box before the petero pair at 59 and 60. An entry meant
        ' for it but placed one index later ticks peterodaiiti.
        If syo5(58) = 1 Then
            yakobu.Checked = True
        Else
            yakobu.Checked = False
        End If
        If syo5(59) = 1 Then
            peterodaiiti.Checked = True
        Else
            peterodaiiti.Checked = False
        End If
        If syo5(60) = 1 Then
            peterodaini.Checked = True
        Else
            peterodaini.Checked = False
        End If
        If syo5(61) = 1 Then
            yohanedaiiti.Checked = True
        Else
            yohanedaiiti.Checked = False
        End If
        ' yohanedaini at 62 sits between yohanedaiiti at 61 and yohanedaisann at 63, the only
        ' place where three such related boxes share consecutive indices.
        If syo5(62) = 1 Then
            yohanedaini.Checked = True
        Else
            yohanedaini.Checked = False
        End If
        If syo5(63) = 1 Then
            yohanedaisann.Checked = True
        Else
            yohanedaisann.Checked = False
        End If
        If syo5(64) = 1 Then
            yuda.Checked = True
        Else
            yuda.Checked = False
        End If
        ' After this block all 66 boxes hold preset 5, and only then are the seven fields below
        ' assigned.
        If syo5(65) = 1 Then
            keiji.Checked = True
        Else
            keiji.Checked = False
        End If
        ' Same field layout as the other presets. For example, l55 is position 5 and goes to
        ' c3.Text, and l57 goes to d2.
        c1.Text = l51
        ' l52 fills n1 right after l51 fills c1. Each text and value pair changes together before
        ' the next pair starts, the same as in lode3 and lode4.
        n1.Value = l52
        c2.Text = l53
        n2.Value = l54
        c3.Text = l55
        n3.Value = l56
        ' d2 takes l57 last, after l55 has reached c3 and l56 has reached n3. The form shows all
        ' of preset 5 only once this assignment has run.
        d2.Value = l57
    End Sub

End Class
