Option Strict Off
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The five menu items act as a radio group: the chosen one is ticked and the other four
    ''' cleared before its record is loaded.
    ''' </summary>
    Private Sub データ１ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles data1.Click


        ' The ticks are set before lode1 runs, so even if loading throws, the menu already marks
        ' record 1 as chosen. lode1 copies syo1 and l11 to l17 onto the controls and replaces
        ' whatever the form showed, including edits not yet copied back into those fields.
        data1.Checked = True
        data2.Checked = False
        data3.Checked = False
        data4.Checked = False
        data5.Checked = False

        Call lode1()


    End Sub


    ''' <summary>
    ''' Same radio pattern as data1's handler, for record 2: data2 alone is ticked, then lode2 fills
    ''' the form from syo2 and l21 to l27.
    ''' </summary>
    Private Sub data2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles data2.Click


        ' All five items are written on each click, so the result does not depend on which item
        ' was ticked before.
        data1.Checked = False
        data2.Checked = True
        data3.Checked = False
        data4.Checked = False
        data5.Checked = False

        ' lode2 ends with d2.Value = l27. A date outside the picker's range therefore raises an
        ' error after the boxes and counters have already changed.
        Call lode2()


    End Sub


    ''' <summary>
    ''' Record 3 follows the same pattern: data3 alone is ticked before lode3 is called.
    ''' </summary>
    Private Sub data3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles data3.Click


        data1.Checked = False
        data2.Checked = False
        data3.Checked = True
        data4.Checked = False
        data5.Checked = False

        Call lode3()


    End Sub


    ''' <summary>
    ''' Record 4 in the same way: data4 alone is ticked, then lode4 runs.
    ''' </summary>
    Private Sub data4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles data4.Click


        data1.Checked = False
        data2.Checked = False
        data3.Checked = False
        data4.Checked = True
        data5.Checked = False

        Call lode4()


    End Sub


    ''' <summary>
    ''' Clicking an item that is already ticked still calls its loader, so the form is refilled from
    ''' the stored fields each time.
    ''' </summary>
    Private Sub data5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles data5.Click


        data1.Checked = False
        data2.Checked = False
        data3.Checked = False
        data4.Checked = False
        data5.Checked = True

        Call lode5()


    End Sub


    ''' <summary>
    ''' Runs once as the form opens. It seeds defaults, makes sure data.ini exists, reads the five
    ''' stored records into the syo and l fields, then shows the record that lode names. The
    ''' defaults must come first, because an empty file leaves them as the only values.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each record's three texts start at this default, which stays in place when data.ini held
        ' nothing to read.
        l11 = "なし"
        l13 = "なし"
        l15 = "なし"
        l21 = "なし"
        l23 = "なし"
        l25 = "なし"
        l31 = "なし"
        l33 = "なし"
        l35 = "なし"
        l41 = "なし"
        l43 = "なし"
        l45 = "なし"
        l51 = "なし"
        l53 = "なし"
        l55 = "なし"
        ' Dates start at Now rather than the Date default of 1 January 0001. That default lies
        ' below DateTimePicker.MinDate and would be rejected by d2.Value when a record is shown.
        l17 = Now()
        l27 = Now()
        l37 = Now()
        l47 = Now()
        l57 = Now()
        ' Opening for Append creates data.ini when it does not exist and leaves an existing file
        ' untouched. This lets the Input open below find a file even on the first run instead of
        ' raising FileNotFoundException.
        FileOpen(1, CurDir() & "\data.ini", OpenMode.Append)
        ' i indexes the 66 tick values of a record and is reused by all five reading loops.
        Dim i As Integer

        ' File number 1 must be closed before it is reopened in another mode, because FileOpen on
        ' a number already in use raises an error.
        FileClose(1)
        ' Both opens locate data.ini through CurDir, the process working directory at load time.
        FileOpen(1, CurDir() & "\data.ini", OpenMode.Input)
        ' There is no Catch. If data.ini holds fewer than 366 fields, Input past the end raises an
        ' error that leaves Form1_Load. Fields read before that point keep their new values and
        ' the rest keep their defaults. Finally still closes file 1 first.
        Try
            ' A newly created file is empty, so nothing is read here. The defaults set above stay,
            ' lode stays 0 and no record is put on the form.
            If Not EOF(1) Then

                ' The file is read strictly in sequence: lode first, then five records of 66 ticks
                ' followed by seven values. That is 1 + 5 × 73 = 366 fields in all, so adding or
                ' moving a field shifts every field after it.
                Input(1, lode)

                ' These are record 1's ticks. Index i is one book's check box in the order lode1
                ' assigns them, 0 for souseiki through 65 for keiji.
                For i = 0 To 65
                    ' syo1 needs an upper bound of at least 65, or the 66th read raises
                    ' IndexOutOfRangeException. Each tick is read as a number that lode1 later
                    ' compares with 1.
                    Input(1, syo1(i))

                Next i
                ' After the ticks come the record's seven values in the order text, number, text,
                ' number, text, number, date. lode1 shows them in c1, n1, c2, n2, c3, n3 and d2.
                Input(1, l11)
                ' l12, l14 and l16 end up in n1, n2 and n3. A stored chapter above the limit of
                ' the book read just before it is rejected when the record is shown: for example
                ' 60 after 創世記, whose limit is 50.
                Input(1, l12)
                Input(1, l13)
                Input(1, l14)
                Input(1, l15)
                Input(1, l16)
                ' l17 is the last field of the record, so the next field in the file is the first
                ' tick of record 2.
                Input(1, l17)

                ' Field positions: lode is field 1 and record 1 spans fields 2 to 74. Record 2
                ' starts at field 75 (1 + 73 + 1), and records 3, 4 and 5 start at 148, 221 and
                ' 294, ending at 366.
                For i = 0 To 65
                    Input(1, syo2(i))
                Next i
                ' In lode2 these seven map to c1, n1, c2, n2, c3, n3 and d2, the same controls
                ' record 1 uses. Only one record is on the form at a time.
                Input(1, l21)
                Input(1, l22)
                Input(1, l23)
                Input(1, l24)
                Input(1, l25)
                Input(1, l26)
                ' Like l17, this replaces the Now default set at the top of Form1_Load.
                Input(1, l27)
                ' Record 3's ticks go to syo3, which also needs an upper bound of at least 65.
                For i = 0 To 65
                    Input(1, syo3(i))
                Next i

                ' Record 3's seven values follow its ticks directly, starting at field 214 (148 +
                ' 66).
                Input(1, l31)
                Input(1, l32)
                Input(1, l33)
                Input(1, l34)
                Input(1, l35)
                Input(1, l36)
                Input(1, l37)

                ' Record 4 starts at field 221. A file with a different record length is not
                ' detected: reads simply land on the wrong fields, and only a value that cannot be
                ' converted to its field's type raises an error.
                For i = 0 To 65
                    Input(1, syo4(i))
                Next i

                Input(1, l41)
                Input(1, l42)
                Input(1, l43)
                Input(1, l44)
                Input(1, l45)
                Input(1, l46)
                Input(1, l47)

                ' Record 5 is the last block, so any data after field 366 is never read.
                For i = 0 To 65
                    Input(1, syo5(i))
                Next i

                ' Record 5's values occupy fields 360 to 366, the last seven in the file.
                Input(1, l51)
                Input(1, l52)
                Input(1, l53)
                Input(1, l54)
                Input(1, l55)
                Input(1, l56)
                Input(1, l57)
                ' lode selects the record shown at start. Any value other than 1 to 5 shows no record
                ' and keeps the form's designer state.
                If lode = 1 Then
                    ' For lode = 1 only the record is loaded. Unlike the branches for 2 to 5, the
                    ' five menu ticks are left as they were.
                    Call lode1()
                ElseIf lode = 2 Then
                    ' lode2 runs before the ticks change. If it raises an error, such as a stored
                    ' number outside n1's range, the menu ticks below are not updated.
                    Call lode2()

                    ' Menu ticks are set after loading so that exactly one data item matches the
                    ' record on screen, as the menu handlers do.
                    data1.Checked = False
                    data2.Checked = True
                    data3.Checked = False
                    data4.Checked = False
                    data5.Checked = False

                ElseIf lode = 3 Then
                    ' Same order as the lode = 2 branch: the record is shown first, then data3
                    ' becomes the only ticked item.
                    Call lode3()

                    data1.Checked = False
                    data2.Checked = False
                    data3.Checked = True
                    data4.Checked = False
                    data5.Checked = False


                ElseIf lode = 4 Then

                    ' As for 2 and 3, data4 is ticked only after lode4 returns without error.
                    Call lode4()

                    data1.Checked = False
                    data2.Checked = False
                    data3.Checked = False
                    data4.Checked = True
                    data5.Checked = False
                ElseIf lode = 5 Then

                    ' lode5 finishes before data5 is ticked. The result matches the data5 menu
                    ' handler's, but the steps run in the reverse order.
                    Call lode5()

                    data1.Checked = False
                    data2.Checked = False
                    data3.Checked = False
                    data4.Checked = False
                    data5.Checked = True
                End If
            End If
        Finally
            ' This runs whether or not the file held data or a read failed, so the file is closed
            ' on every path.
            FileClose(1)
        End Try

    End Sub


    ''' <summary>
    ''' Copies record 1 onto the form. syo1(i) sets the check box for index i, then the seven values
    ''' fill the combo boxes, counters and date picker.
    ''' </summary>
    Public Sub lode1()

        ' Only the value 1 ticks a box; 0 or any other stored number shows it unticked.
        If syo1(0) = 1 Then
            ' syo1(0) belongs to souseiki. The index order here, 0 to 65, matches the order in
            ' which Form1_Load reads the ticks, so the k-th tick in a record lands on box k.
            souseiki.Checked = True
        Else
            souseiki.Checked = False
        End If
        If syo1(1) = 1 Then
            syutuejiputoki.Checked = True
        Else
            syutuejiputoki.Checked = False
        End If
        If syo1(2) = 1 Then
            rebiki.Checked = True
        Else
            rebiki.Checked = False
        End If
        If syo1(3) = 1 Then
            minnsuuki.Checked = True
        Else
            minnsuuki.Checked = False
        End If
        If syo1(4) = 1 Then
            sinnmeiki.Checked = True
        Else
            sinnmeiki.Checked = False
        End If
        If syo1(5) = 1 Then
            yosyuaki.Checked = True
        Else
            yosyuaki.Checked = False
        End If
        If syo1(6) = 1 Then
            sabakibitonosyo.Checked = True
        Else
            sabakibitonosyo.Checked = False
        End If
        If syo1(7) = 1 Then
            rutuki.Checked = True
        Else
            rutuki.Checked = False
        End If
        If syo1(8) = 1 Then
            samuerukidaiiti.Checked = True
        Else
            samuerukidaiiti.Checked = False
        End If
        If syo1(9) = 1 Then
            samuerukidaini.Checked = True
        Else
            samuerukidaini.Checked = False
        End If
        If syo1(10) = 1 Then
            retuoukidaiiti.Checked = True
        Else
            retuoukidaiiti.Checked = False
        End If
        If syo1(11) = 1 Then
            retuoukidaini.Checked = True
        Else
            retuoukidaini.Checked = False
        End If
        If syo1(12) = 1 Then
            rekidaidaiiti.Checked = True
        Else
            rekidaidaiiti.Checked = False
        End If
        If syo1(13) = 1 Then
            rekidaidaini.Checked = True
        Else
            rekidaidaini.Checked = False
        End If
        If syo1(14) = 1 Then
            ezuraki.Checked = True
        Else
            ezuraki.Checked = False
        End If
        If syo1(15) = 1 Then
            nehemiyaki.Checked = True
        Else
            nehemiyaki.Checked = False
        End If
        If syo1(16) = 1 Then
            esuteruki.Checked = True
        Else
            esuteruki.Checked = False
        End If
        If syo1(17) = 1 Then
            yobuki.Checked = True
        Else
            yobuki.Checked = False
        End If
        If syo1(18) = 1 Then
            sihenn.Checked = True
        Else
            sihenn.Checked = False
        End If
        If syo1(19) = 1 Then
            sinngenn.Checked = True
        Else
            sinngenn.Checked = False
        End If
        If syo1(20) = 1 Then
            denndounosyo.Checked = True
        Else
            denndounosyo.Checked = False
        End If
        If syo1(21) = 1 Then
            soromonnnouta.Checked = True
        Else
            soromonnnouta.Checked = False
        End If
        If syo1(22) = 1 Then
            izayasyo.Checked = True
        Else
            izayasyo.Checked = False
        End If
        If syo1(23) = 1 Then
            eremiyasyo.Checked = True
        Else
            eremiyasyo.Checked = False
        End If
        If syo1(24) = 1 Then
            aika.Checked = True
        Else
            aika.Checked = False
        End If
        If syo1(25) = 1 Then
            ezekierusyo.Checked = True
        Else
            ezekierusyo.Checked = False
        End If
        If syo1(26) = 1 Then
            danierusyo.Checked = True
        Else
            danierusyo.Checked = False
        End If
        If syo1(27) = 1 Then
            hoseasyo.Checked = True
        Else
            hoseasyo.Checked = False
        End If
        If syo1(28) = 1 Then
            yoerusyo.Checked = True
        Else
            yoerusyo.Checked = False
        End If
        If syo1(29) = 1 Then
            amosusyo.Checked = True
        Else
            amosusyo.Checked = False
        End If
        If syo1(30) = 1 Then
            obadeyasyo.Checked = True
        Else
            obadeyasyo.Checked = False
        End If
        If syo1(31) = 1 Then
            yonasyo.Checked = True
        Else
            yonasyo.Checked = False
        End If
        If syo1(32) = 1 Then
            mikasyo.Checked = True
        Else
            mikasyo.Checked = False
        End If
        If syo1(33) = 1 Then
            nahomusyo.Checked = True
        Else
            nahomusyo.Checked = False
        End If
        If syo1(34) = 1 Then
            habakukusyo.Checked = True
        Else
            habakukusyo.Checked = False
        End If
        If syo1(35) = 1 Then
            zepaniyasyo.Checked = True
        Else
            zepaniyasyo.Checked = False
        End If
        If syo1(36) = 1 Then
            hagaisyo.Checked = True
        Else
            hagaisyo.Checked = False
        End If
        If syo1(37) = 1 Then
            zekariyasyo.Checked = True
        Else
            zekariyasyo.Checked = False
        End If
        If syo1(38) = 1 Then
            marakisyo.Checked = True
        Else
            marakisyo.Checked = False
        End If
        ' Indices 39 to 65 cover the remaining 27 boxes, matai through keiji.
        If syo1(39) = 1 Then
            matai.Checked = True
        Else
            matai.Checked = False
        End If
        If syo1(40) = 1 Then
            maruko.Checked = True
        Else
            maruko.Checked = False
        End If
        If syo1(41) = 1 Then
            ruka.Checked = True
        Else
            ruka.Checked = False
        End If
        If syo1(42) = 1 Then
            yohane.Checked = True
        Else
            yohane.Checked = False
        End If
        If syo1(43) = 1 Then
            sito.Checked = True
        Else
            sito.Checked = False
        End If
        If syo1(44) = 1 Then
            rouma.Checked = True
        Else
            rouma.Checked = False
        End If
        If syo1(45) = 1 Then
            korinntodaiiti.Checked = True
        Else
            korinntodaiiti.Checked = False
        End If
        If syo1(46) = 1 Then
            korinntodaini.Checked = True
        Else
            korinntodaini.Checked = False
        End If
        If syo1(47) = 1 Then
            garatea.Checked = True
        Else
            garatea.Checked = False
        End If
        If syo1(48) = 1 Then
            ehulesosu.Checked = True
        Else
            ehulesosu.Checked = False
        End If
        If syo1(49) = 1 Then
            huliripi.Checked = True
        Else
            huliripi.Checked = False
        End If
        If syo1(50) = 1 Then
            korosai.Checked = True
        Else
            korosai.Checked = False
        End If
        If syo1(51) = 1 Then
            tesaronikedaiiti.Checked = True
        Else
            tesaronikedaiiti.Checked = False
        End If
        If syo1(52) = 1 Then
            tesaronikedaini.Checked = True
        Else
            tesaronikedaini.Checked = False
        End If
        If syo1(53) = 1 Then
            temotedaiiti.Checked = True
        Else
            temotedaiiti.Checked = False
        End If
        If syo1(54) = 1 Then
            temotedaini.Checked = True
        Else
            temotedaini.Checked = False
        End If
        If syo1(55) = 1 Then
            tetosu.Checked = True
        Else
            tetosu.Checked = False
        End If
        If syo1(56) = 1 Then
            huliremonn.Checked = True
        Else
            huliremonn.Checked = False
        End If
        If syo1(57) = 1 Then
            heburai.Checked = True
        Else
            heburai.Checked = False
        End If
        If syo1(58) = 1 Then
            yakobu.Checked = True
        Else
            yakobu.Checked = False
        End If
        If syo1(59) = 1 Then
            peterodaiiti.Checked = True
        Else
            peterodaiiti.Checked = False
        End If
        If syo1(60) = 1 Then
            peterodaini.Checked = True
        Else
            peterodaini.Checked = False
        End If
        If syo1(61) = 1 Then
            yohanedaiiti.Checked = True
        Else
            yohanedaiiti.Checked = False
        End If
        If syo1(62) = 1 Then
            yohanedaini.Checked = True
        Else
            yohanedaini.Checked = False
        End If
        If syo1(63) = 1 Then
            yohanedaisann.Checked = True
        Else
            yohanedaisann.Checked = False
        End If
        If syo1(64) = 1 Then
            yuda.Checked = True
        Else
            yuda.Checked = False
        End If
        ' keiji at index 65 is the last box, which is why each reading loop stops at 65.
        If syo1(65) = 1 Then
            keiji.Checked = True
        Else
            keiji.Checked = False
        End If
        ' Setting c1.Text to text that equals a list item selects that item, which raises
        ' c1_SelectedIndexChanged and sets n1.Maximum for that book. That is why each text is
        ' assigned before its number. With l11 = 創世記 the limit becomes 50, so l12 must lie between
        ' n1.Minimum and 50.
        c1.Text = l11
        ' NumericUpDown.Value raises ArgumentOutOfRangeException when the number lies outside the
        ' control's Minimum to Maximum, so stored numbers must fit n1, n2 and n3.
        n1.Value = l12
        ' c2's handler sets n2.Maximum here in the same way, so n2.Value below is checked against
        ' the limit for l13's book.
        c2.Text = l13
        ' If l13 is なし, n2.Maximum becomes 0, so the only number this line accepts is 0.
        n2.Value = l14
        ' When l15 matches no branch name in c3's handler, n3 keeps the limit from the book shown
        ' before.
        c3.Text = l15
        ' n3.Value comes after c3.Text for the same reason as n1 and n2.
        n3.Value = l16
        ' DateTimePicker.Value likewise rejects a date outside MinDate to MaxDate.
        d2.Value = l17
    End Sub

    ''' <summary>
    ''' Same mapping as lode1, over syo2 and l21 to l27. The index order must stay identical in both
    ''' so a record shows the same books whichever routine loads it.
    ''' </summary>
    Public Sub lode2()


        ' As in lode1, every box is assigned on each call, ticked or cleared, so no tick from a
        ' record shown earlier carries over.
        If syo2(0) = 1 Then
            souseiki.Checked = True
        Else
            souseiki.Checked = False
        End If
        If syo2(1) = 1 Then
            syutuejiputoki.Checked = True
        Else
            syutuejiputoki.Checked = False
        End If
        If syo2(2) = 1 Then
            rebiki.Checked = True
        Else
            rebiki.Checked = False
        End If
        If syo2(3) = 1 Then
            minnsuuki.Checked = True
        Else
            minnsuuki.Checked = False
        End If
        If syo2(4) = 1 Then
            sinnmeiki.Checked = True
        Else
            sinnmeiki.Checked = False
        End If
        If syo2(5) = 1 Then
            yosyuaki.Checked = True
        Else
            yosyuaki.Checked = False
        End If
        If syo2(6) = 1 Then
            sabakibitonosyo.Checked = True
        Else
            sabakibitonosyo.Checked = False
        End If
        If syo2(7) = 1 Then
            rutuki.Checked = True
        Else
            rutuki.Checked = False
        End If
        If syo2(8) = 1 Then
            samuerukidaiiti.Checked = True
        Else
            samuerukidaiiti.Checked = False
        End If
        If syo2(9) = 1 Then
            samuerukidaini.Checked = True
        Else
            samuerukidaini.Checked = False
        End If
        If syo2(10) = 1 Then
            retuoukidaiiti.Checked = True
        Else
            retuoukidaiiti.Checked = False
        End If
        If syo2(11) = 1 Then
            retuoukidaini.Checked = True
        Else
            retuoukidaini.Checked = False
        End If
        If syo2(12) = 1 Then
            rekidaidaiiti.Checked = True
        Else
            rekidaidaiiti.Checked = False
        End If
        If syo2(13) = 1 Then
            rekidaidaini.Checked = True
        Else
            rekidaidaini.Checked = False
        End If
        If syo2(14) = 1 Then
            ezuraki.Checked = True
        Else
            ezuraki.Checked = False
        End If
        If syo2(15) = 1 Then
            nehemiyaki.Checked = True
        Else
            nehemiyaki.Checked = False
        End If
        If syo2(16) = 1 Then
            esuteruki.Checked = True
        Else
            esuteruki.Checked = False
        End If
        If syo2(17) = 1 Then
            yobuki.Checked = True
        Else
            yobuki.Checked = False
        End If
        If syo2(18) = 1 Then
            sihenn.Checked = True
        Else
            sihenn.Checked = False
        End If
        If syo2(19) = 1 Then
            sinngenn.Checked = True
        Else
            sinngenn.Checked = False
        End If
        If syo2(20) = 1 Then
            denndounosyo.Checked = True
        Else
            denndounosyo.Checked = False
        End If
        If syo2(21) = 1 Then
            soromonnnouta.Checked = True
        Else
            soromonnnouta.Checked = False
        End If
        If syo2(22) = 1 Then
            izayasyo.Checked = True
        Else
            izayasyo.Checked = False
        End If
        If syo2(23) = 1 Then
            eremiyasyo.Checked = True
        Else
            eremiyasyo.Checked = False
        End If
        If syo2(24) = 1 Then
            aika.Checked = True
        Else
            aika.Checked = False
        End If
        If syo2(25) = 1 Then
            ezekierusyo.Checked = True
        Else
            ezekierusyo.Checked = False
        End If
        If syo2(26) = 1 Then
            danierusyo.Checked = True
        Else
            danierusyo.Checked = False
        End If
        If syo2(27) = 1 Then
            hoseasyo.Checked = True
        Else
            hoseasyo.Checked = False
        End If
        If syo2(28) = 1 Then
            yoerusyo.Checked = True
        Else
            yoerusyo.Checked = False
        End If
        If syo2(29) = 1 Then
            amosusyo.Checked = True
        Else
            amosusyo.Checked = False
        End If
        If syo2(30) = 1 Then
            obadeyasyo.Checked = True
        Else
            obadeyasyo.Checked = False
        End If
        If syo2(31) = 1 Then
            yonasyo.Checked = True
        Else
            yonasyo.Checked = False
        End If
        If syo2(32) = 1 Then
            mikasyo.Checked = True
        Else
            mikasyo.Checked = False
        End If
        If syo2(33) = 1 Then
            nahomusyo.Checked = True
        Else
            nahomusyo.Checked = False
        End If
        If syo2(34) = 1 Then
            habakukusyo.Checked = True
        Else
            habakukusyo.Checked = False
        End If
        If syo2(35) = 1 Then
            zepaniyasyo.Checked = True
        Else
            zepaniyasyo.Checked = False
        End If
        If syo2(36) = 1 Then
            hagaisyo.Checked = True
        Else
            hagaisyo.Checked = False
        End If
        If syo2(37) = 1 Then
            zekariyasyo.Checked = True
        Else
            zekariyasyo.Checked = False
        End If
        If syo2(38) = 1 Then
            marakisyo.Checked = True
        Else
            marakisyo.Checked = False
        End If
        If syo2(39) = 1 Then
            matai.Checked = True
        Else
            matai.Checked = False
        End If
        If syo2(40) = 1 Then
            maruko.Checked = True
        Else
            maruko.Checked = False
        End If
        If syo2(41) = 1 Then
            ruka.Checked = True
        Else
            ruka.Checked = False
        End If
        If syo2(42) = 1 Then
            yohane.Checked = True
        Else
            yohane.Checked = False
        End If
        If syo2(43) = 1 Then
            sito.Checked = True
        Else
            sito.Checked = False
        End If
        If syo2(44) = 1 Then
            rouma.Checked = True
        Else
            rouma.Checked = False
        End If
        If syo2(45) = 1 Then
            korinntodaiiti.Checked = True
        Else
            korinntodaiiti.Checked = False
        End If
        If syo2(46) = 1 Then
            korinntodaini.Checked = True
        Else
            korinntodaini.Checked = False
        End If
        If syo2(47) = 1 Then
            garatea.Checked = True
        Else
            garatea.Checked = False
        End If
        If syo2(48) = 1 Then
            ehulesosu.Checked = True
        Else
            ehulesosu.Checked = False
        End If
        If syo2(49) = 1 Then
            huliripi.Checked = True
        Else
            huliripi.Checked = False
        End If
        If syo2(50) = 1 Then
            korosai.Checked = True
        Else
            korosai.Checked = False
        End If
        If syo2(51) = 1 Then
            tesaronikedaiiti.Checked = True
        Else
            tesaronikedaiiti.Checked = False
        End If
        If syo2(52) = 1 Then
            tesaronikedaini.Checked = True
        Else
            tesaronikedaini.Checked = False
        End If
        If syo2(53) = 1 Then
            temotedaiiti.Checked = True
        Else
            temotedaiiti.Checked = False
        End If
        If syo2(54) = 1 Then
            temotedaini.Checked = True
        Else
            temotedaini.Checked = False
        End If
        If syo2(55) = 1 Then
            tetosu.Checked = True
        Else
            tetosu.Checked = False
        End If
        If syo2(56) = 1 Then
            huliremonn.Checked = True
        Else
            huliremonn.Checked = False
        End If
        If syo2(57) = 1 Then
            heburai.Checked = True
        Else
            heburai.Checked = False
        End If
        If syo2(58) = 1 Then
            yakobu.Checked = True
        Else
            yakobu.Checked = False
        End If
        If syo2(59) = 1 Then
            peterodaiiti.Checked = True
        Else
            peterodaiiti.Checked = False
        End If
        If syo2(60) = 1 Then
            peterodaini.Checked = True
        Else
            peterodaini.Checked = False
        End If
        If syo2(61) = 1 Then
            yohanedaiiti.Checked = True
        Else
            yohanedaiiti.Checked = False
        End If
        If syo2(62) = 1 Then
            yohanedaini.Checked = True
        Else
            yohanedaini.Checked = False
        End If
        If syo2(63) = 1 Then
            yohanedaisann.Checked = True
        Else
            yohanedaisann.Checked = False
        End If
        If syo2(64) = 1 Then
            yuda.Checked = True
        Else
            yuda.Checked = False
        End If
        If syo2(65) = 1 Then
            keiji.Checked = True
        Else
            keiji.Checked = False
        End If
        ' Record 2's values go to the same seven controls as in lode1. The text-before-number
        ' order again lets each combo's handler set the counter's limit first.
        c1.Text = l21
        ' l22 must fit the limit that setting c1 to l21 just gave n1. For example, l21 = ルカ sets
        ' 24, so 25 would be rejected.
        n1.Value = l22
        c2.Text = l23
        n2.Value = l24
        c3.Text = l25
        n3.Value = l26
        ' d2 is set last, so a rejected date leaves the check boxes and the three pairs already
        ' showing record 2.
        d2.Value = l27

    End Sub
End Class
