Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Adds up the chapters and pages counted as read, shows what remains, the days to the target,
    ''' the daily amounts and the progress. It then stores the current inputs in the selected slot
    ''' and rewrites data.ini with all five slots.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' 1189 is the sum of the 66 chapter counts added to hyou below. 1912, used further down,
        ' is the sum of the 66 page counts added to page. Changing any book's count means changing
        ' the matching total.
        Dim zennsyou As Integer = 1189

        ' hyou counts chapters already read: the full chapter count of every ticked book in the
        ' blocks below, then the spinner counts of combos that name unticked books. It is
        ' subtracted from 1189 for the chapters left and for the daily chapter amount, so a
        ' chapter added twice would shrink both.
        Dim hyou As Integer
        ' nissuu is the divisor for both daily amounts, so it has to be checked for values under 1
        ' before the two divisions further down run.
        Dim nissuu As Integer
        ' The two daily amounts are Decimal values rounded to one decimal place.
        Dim nitijansyou As Decimal
        Dim nitijanpage As Decimal

        ' page is a field, not a local, so it still holds the total from the last click. Resetting
        ' it here stops totals from adding up across clicks. hyou, nissuu and the other locals
        ' start at 0 on every click anyway.
        page = 0

        ' Every book follows this pattern. A ticked book adds its full chapter and page counts. An
        ' unticked book adds pages only for the chapters read, taken from the first combo whose
        ' text is this book's name. The factor is the book's pages divided by its chapters, here
        ' 90 / 50 = 1.8.
        If souseiki.Checked = True Then
            ' These two counts must match the factor in the Else branch; 50 and 90 here give 1.8.
            hyou += 50
            ' A ticked book adds its whole page count, and its Else branch is skipped. A combo
            ' that names a ticked book therefore adds no pages here, and no chapters in the count
            ' further down either.
            page += 90
        Else
            ' Because of ElseIf, only the first of c1, c2, c3 that names this book adds pages. A
            ' second combo with the same name is ignored here, and its spinner count is left out of
            ' hyou further down. A combo text that does not match a book name character for
            ' character adds no pages at all.
            If c1.Text = "創世記" Then
                ' CInt rounds after every book, so page is always a whole number and each partly
                ' read book adds a rounded share. For example, 3 chapters gives 1.8 × 3 = 5.4,
                ' which adds 5 pages to a whole running total.
                page = CInt(page + 1.8 * n1.Value)
            ElseIf c2.Text = "創世記" Then
                ' c2 is read only when c1 names some other book. For example, with c1 on 出エジプト記
                ' and c2 on 創世記 at 10 chapters, this line adds 1.8 × 10 = 18 pages.
                page = CInt(page + 1.8 * n2.Value)
            ElseIf c3.Text = "創世記" Then
                ' c3 counts for 創世記 only if neither c1 nor c2 names it.
                page = CInt(page + 1.8 * n3.Value)
            End If
        End If

        ' Ticked, 出エジプト記 adds 40 chapters and 71 pages in one step, with no rounding.
        If syutuejiputoki.Checked = True Then
            hyou += 40
            page += 71
        Else
            ' Partly read, 10 chapters from a running total of 0 give 1.775 × 10 = 17.75, which
            ' CInt turns into 18.
            If c1.Text = "出エジプト記" Then
                ' 71 pages / 40 chapters = 1.775.
                page = CInt(page + 1.775 * n1.Value)
            ElseIf c2.Text = "出エジプト記" Then
                ' Same scaling as the c1 line, using the second spinner's count.
                page = CInt(page + 1.775 * n2.Value)
            ElseIf c3.Text = "出エジプト記" Then
                page = CInt(page + 1.775 * n3.Value)
            End If
        End If

        ' レビ記 is 27 chapters and 53 pages when ticked. Partly read, 10 chapters give 1.963 × 10 =
        ' 19.63, which rounds to 20 from a running total of 0.
        If rebiki.Checked = True Then
            hyou += 27
            page += 53
        Else
            If c1.Text = "レビ記" Then
                ' The long literals are the page count divided by the chapter count written out in
                ' full, here 53 / 27.
                page = CInt(page + 1.962962962962963 * n1.Value)
            ElseIf c2.Text = "レビ記" Then
                page = CInt(page + 1.962962962962963 * n2.Value)
            ElseIf c3.Text = "レビ記" Then
                page = CInt(page + 1.962962962962963 * n3.Value)
            End If
        End If

        ' 民数記 is 36 chapters and 71 pages when ticked. Partly read, 10 chapters give 19.72 and add
        ' 20.
        If minnsuuki.Checked = True Then
            hyou += 36
            page += 71
        Else
            If c1.Text = "民数記" Then
                ' 71 / 36 = 1.9722…
                page = CInt(page + 1.9722222222222223 * n1.Value)
            ElseIf c2.Text = "民数記" Then
                page = CInt(page + 1.9722222222222223 * n2.Value)
            ElseIf c3.Text = "民数記" Then
                page = CInt(page + 1.9722222222222223 * n3.Value)
            End If
        End If

        ' 申命記 is 34 chapters and 64 pages when ticked. Partly read, 5 chapters give 1.882 × 5 =
        ' 9.41 and add 9.
        If sinnmeiki.Checked = True Then
            hyou += 34
            page += 64
        Else
            If c1.Text = "申命記" Then
                ' 64 / 34 = 1.8823…
                page = CInt(page + 1.8823529411764706 * n1.Value)
            ElseIf c2.Text = "申命記" Then
                page = CInt(page + 1.8823529411764706 * n2.Value)
            ElseIf c3.Text = "申命記" Then
                page = CInt(page + 1.8823529411764706 * n3.Value)
            End If
        End If

        ' ヨシュア記 is 24 chapters and 41 pages when ticked. Partly read, 6 chapters give 1.708 × 6 =
        ' 10.25 and add 10.
        If yosyuaki.Checked = True Then
            hyou += 24
            page += 41
        Else
            If c1.Text = "ヨシュア記" Then
                ' 41 / 24 = 1.7083…
                page = CInt(page + 1.7083333333333333 * n1.Value)
            ElseIf c2.Text = "ヨシュア記" Then
                ' Here c1 holds a different book's name, so this book's partial count comes from
                ' the second spinner.
                page = CInt(page + 1.7083333333333333 * n2.Value)
            ElseIf c3.Text = "ヨシュア記" Then
                page = CInt(page + 1.7083333333333333 * n3.Value)
            End If
        End If

        ' 裁き人の書 is 21 chapters and 45 pages when ticked. Partly read, 7 chapters come to about
        ' 15.0 and add 15.
        If sabakibitonosyo.Checked = True Then
            hyou += 21
            page += 45
        Else
            If c1.Text = "裁き人の書" Then
                ' 45 / 21 = 2.1428…, so 10 chapters add 21 pages after rounding 21.43.
                page = CInt(page + 2.142857142857143 * n1.Value)
            ElseIf c2.Text = "裁き人の書" Then
                page = CInt(page + 2.142857142857143 * n2.Value)
            ElseIf c3.Text = "裁き人の書" Then
                page = CInt(page + 2.142857142857143 * n3.Value)
            End If
        End If

        ' ルツ記 is 4 chapters and 6 pages when ticked. From a running total of 0, all 4 chapters
        ' entered on a spinner give 1.5 × 4 = 6, the same as ticking the book.
        If rutuki.Checked = True Then
            hyou += 4
            page += 6
        Else
            If c1.Text = "ルツ記" Then
                ' CInt rounds a value ending in .5 to the nearest even whole number, so the
                ' running total decides the result. For example, 10 + 1.5 = 11.5 becomes 12, and
                ' 11 + 1.5 = 12.5 also becomes 12.
                page = CInt(page + 1.5 * n1.Value)
            ElseIf c2.Text = "ルツ記" Then
                page = CInt(page + 1.5 * n2.Value)
            ElseIf c3.Text = "ルツ記" Then
                page = CInt(page + 1.5 * n3.Value)
            End If
        End If

        ' サムエル記第一 is 31 chapters and 59 pages when ticked. Partly read, 10 chapters give 19.03 and
        ' add 19.
        If samuerukidaiiti.Checked = True Then
            hyou += 31
            page += 59
        Else
            If c1.Text = "サムエル記第一" Then
                ' 59 / 31 = 1.9032…
                page = CInt(page + 1.903225806451613 * n1.Value)
            ElseIf c2.Text = "サムエル記第一" Then
                page = CInt(page + 1.903225806451613 * n2.Value)
            ElseIf c3.Text = "サムエル記第一" Then
                page = CInt(page + 1.903225806451613 * n3.Value)
            End If
        End If

        ' サムエル記第二 is 24 chapters and 50 pages when ticked. Partly read, 3 chapters give 2.083 × 3
        ' = 6.25 and add 6.
        If samuerukidaini.Checked = True Then
            hyou += 24
            page += 50
        Else
            If c1.Text = "サムエル記第二" Then
                ' 50 / 24 = 2.0833…
                page = CInt(page + 2.0833333333333335 * n1.Value)
            ElseIf c2.Text = "サムエル記第二" Then
                page = CInt(page + 2.0833333333333335 * n2.Value)
            ElseIf c3.Text = "サムエル記第二" Then
                page = CInt(page + 2.0833333333333335 * n3.Value)
            End If
        End If

        ' 列王記第一 is 22 chapters and 54 pages when ticked. Partly read, 5 chapters give 2.4545 × 5 =
        ' 12.27 and add 12.
        If retuoukidaiiti.Checked = True Then
            hyou += 22
            page += 54
        Else
            If c1.Text = "列王記第一" Then
                ' 54 / 22 = 2.4545…, the largest factor in the old-testament part.
                page = CInt(page + 2.4545454545454546 * n1.Value)
            ElseIf c2.Text = "列王記第一" Then
                page = CInt(page + 2.4545454545454546 * n2.Value)
            ElseIf c3.Text = "列王記第一" Then
                page = CInt(page + 2.4545454545454546 * n3.Value)
            End If
        End If

        ' 列王記第二 is 25 chapters and 51 pages when ticked. Partly read, 5 chapters give 2.04 × 5 =
        ' 10.2 and add 10.
        If retuoukidaini.Checked = True Then
            hyou += 25
            page += 51
        Else
            If c1.Text = "列王記第二" Then
                ' 51 / 25 = 2.04 exactly.
                page = CInt(page + 2.04 * n1.Value)
            ElseIf c2.Text = "列王記第二" Then
                page = CInt(page + 2.04 * n2.Value)
            ElseIf c3.Text = "列王記第二" Then
                page = CInt(page + 2.04 * n3.Value)
            End If
        End If

        ' 歴代誌第一 is 29 chapters and 48 pages when ticked. Partly read, 10 chapters give 16.55,
        ' which rounds up to 17.
        If rekidaidaiiti.Checked = True Then
            hyou += 29
            page += 48
        Else
            If c1.Text = "歴代誌第一" Then
                ' 48 / 29 = 1.6551…
                page = CInt(page + 1.6551724137931034 * n1.Value)
            ElseIf c2.Text = "歴代誌第一" Then
                page = CInt(page + 1.6551724137931034 * n2.Value)
            ElseIf c3.Text = "歴代誌第一" Then
                page = CInt(page + 1.6551724137931034 * n3.Value)
            End If
        End If

        ' 歴代誌第二 is 36 chapters and 57 pages when ticked. Partly read, 4 chapters give 1.583 × 4 =
        ' 6.33 and add 6.
        If rekidaidaini.Checked = True Then
            hyou += 36
            page += 57
        Else
            If c1.Text = "歴代誌第二" Then
                ' 57 / 36 = 1.5833…
                page = CInt(page + 1.5833333333333333 * n1.Value)
            ElseIf c2.Text = "歴代誌第二" Then
                page = CInt(page + 1.5833333333333333 * n2.Value)
            ElseIf c3.Text = "歴代誌第二" Then
                page = CInt(page + 1.5833333333333333 * n3.Value)
            End If
        End If

        ' エズラ記 is 10 chapters and 16 pages when ticked. Partly read, 3 chapters give 1.6 × 3 = 4.8
        ' and add 5.
        If ezuraki.Checked = True Then
            hyou += 10
            page += 16
        Else
            If c1.Text = "エズラ記" Then
                ' 16 / 10 = 1.6.
                page = CInt(page + 1.6 * n1.Value)
            ElseIf c2.Text = "エズラ記" Then
                page = CInt(page + 1.6 * n2.Value)
            ElseIf c3.Text = "エズラ記" Then
                page = CInt(page + 1.6 * n3.Value)
            End If
        End If

        ' ネヘミヤ記 is 13 chapters and 24 pages when ticked. Partly read, 6 chapters give 11.08 and
        ' add 11.
        If nehemiyaki.Checked = True Then
            hyou += 13
            page += 24
        Else
            If c1.Text = "ネヘミヤ記" Then
                ' 24 / 13 = 1.8461…
                page = CInt(page + 1.8461538461538463 * n1.Value)
            ElseIf c2.Text = "ネヘミヤ記" Then
                page = CInt(page + 1.8461538461538463 * n2.Value)
            ElseIf c3.Text = "ネヘミヤ記" Then
                page = CInt(page + 1.8461538461538463 * n3.Value)
            End If
        End If

        ' エステル記 is 10 chapters and 12 pages when ticked. Partly read, 4 chapters give 1.2 × 4 =
        ' 4.8 and add 5.
        If esuteruki.Checked = True Then
            hyou += 10
            page += 12
        Else
            If c1.Text = "エステル記" Then
                ' 12 / 10 = 1.2.
                page = CInt(page + 1.2 * n1.Value)
            ElseIf c2.Text = "エステル記" Then
                page = CInt(page + 1.2 * n2.Value)
            ElseIf c3.Text = "エステル記" Then
                page = CInt(page + 1.2 * n3.Value)

            End If
        End If

        ' ヨブ記 is 42 chapters and 58 pages when ticked. Partly read, 10 chapters give 13.81 and add
        ' 14.
        If yobuki.Checked = True Then
            hyou += 42
            page += 58
        Else
            If c1.Text = "ヨブ記" Then
                ' 58 / 42 = 1.3809…
                page = CInt(page + 1.380952380952381 * n1.Value)
            ElseIf c2.Text = "ヨブ記" Then
                page = CInt(page + 1.380952380952381 * n2.Value)
            ElseIf c3.Text = "ヨブ記" Then
                page = CInt(page + 1.380952380952381 * n3.Value)
            End If
        End If

        ' 詩編 has the largest chapter count of any book. Ticking it alone lowers the chapters left
        ' from 1189 to 1189 − 150 = 1039, and the pages left from 1912 to 1754.
        If sihenn.Checked = True Then
            hyou += 150
            page += 158
        Else
            If c1.Text = "詩編" Then
                ' 158 / 150 = 1.0533…, so 100 chapters add 105 pages after rounding 105.33.
                page = CInt(page + 1.0533333333333332 * n1.Value)
            ElseIf c2.Text = "詩編" Then
                page = CInt(page + 1.0533333333333332 * n2.Value)
            ElseIf c3.Text = "詩編" Then
                page = CInt(page + 1.0533333333333332 * n3.Value)
            End If
        End If

        ' 箴言 is 31 chapters and 39 pages when ticked. Partly read, 10 chapters give 12.58 and add
        ' 13.
        If sinngenn.Checked = True Then
            hyou += 31
            page += 39
        Else
            If c1.Text = "箴言" Then
                ' 39 / 31 = 1.2580…
                page = CInt(page + 1.2580645161290323 * n1.Value)
            ElseIf c2.Text = "箴言" Then
                page = CInt(page + 1.2580645161290323 * n2.Value)
            ElseIf c3.Text = "箴言" Then
                page = CInt(page + 1.2580645161290323 * n3.Value)
            End If
        End If

        ' 伝道の書 is 12 chapters and 13 pages when ticked. Partly read, 4 chapters give 4.33 and add
        ' 4.
        If denndounosyo.Checked = True Then
            hyou += 12
            page += 13
        Else
            If c1.Text = "伝道の書" Then
                ' 13 / 12 = 1.0833…
                page = CInt(page + 1.0833333333333333 * n1.Value)
            ElseIf c2.Text = "伝道の書" Then
                page = CInt(page + 1.0833333333333333 * n2.Value)
            ElseIf c3.Text = "伝道の書" Then
                page = CInt(page + 1.0833333333333333 * n3.Value)
            End If
        End If

        ' ソロモンの歌 is 8 chapters and 7 pages when ticked. 0.875 is exact in binary, so 4 chapters
        ' give exactly 3.5. From a running total of 0 that rounds to the even 4, and from a
        ' running total of 1 it gives 4.5, which also becomes 4.
        If soromonnnouta.Checked = True Then
            hyou += 8
            page += 7
        Else
            If c1.Text = "ソロモンの歌" Then
                ' 7 / 8 = 0.875. This book has fewer pages than chapters, so a chapter counts as
                ' less than a page.
                page = CInt(page + 0.875 * n1.Value)
            ElseIf c2.Text = "ソロモンの歌" Then
                page = CInt(page + 0.875 * n2.Value)
            ElseIf c3.Text = "ソロモンの歌" Then
                page = CInt(page + 0.875 * n3.Value)
            End If
        End If

        ' イザヤ書 is 66 chapters and 89 pages when ticked. Partly read, 10 chapters give 13.48 and
        ' add 13.
        If izayasyo.Checked = True Then
            hyou += 66
            page += 89
        Else
            If c1.Text = "イザヤ書" Then
                ' 89 / 66 = 1.3484…
                page = CInt(page + 1.3484848484848484 * n1.Value)
            ElseIf c2.Text = "イザヤ書" Then
                page = CInt(page + 1.3484848484848484 * n2.Value)
            ElseIf c3.Text = "イザヤ書" Then
                page = CInt(page + 1.3484848484848484 * n3.Value)
            End If
        End If

        ' エレミヤ書 is 52 chapters and 100 pages when ticked, the largest page count after 詩編's 158.
        ' Partly read, 10 chapters give 19.23 and add 19.
        If eremiyasyo.Checked = True Then
            hyou += 52
            page += 100
        Else
            If c1.Text = "エレミヤ書" Then
                ' 100 / 52 = 1.9230…
                page = CInt(page + 1.9230769230769231 * n1.Value)
            ElseIf c2.Text = "エレミヤ書" Then
                page = CInt(page + 1.9230769230769231 * n2.Value)
            ElseIf c3.Text = "エレミヤ書" Then
                page = CInt(page + 1.9230769230769231 * n3.Value)
            End If
        End If

        ' 哀歌 is 5 chapters and 12 pages when ticked. Partly read, 2 chapters give 2.4 × 2 = 4.8
        ' and add 5.
        If aika.Checked = True Then
            hyou += 5
            page += 12
        Else
            If c1.Text = "哀歌" Then
                ' 12 / 5 = 2.4.
                page = CInt(page + 2.4 * n1.Value)
            ElseIf c2.Text = "哀歌" Then
                page = CInt(page + 2.4 * n2.Value)
            ElseIf c3.Text = "哀歌" Then
                page = CInt(page + 2.4 * n3.Value)
            End If
        End If

        ' エゼキエル書 is 48 chapters and 88 pages when ticked. Partly read, 10 chapters give 18.33 and
        ' add 18.
        If ezekierusyo.Checked = True Then
            hyou += 48
            page += 88
        Else
            If c1.Text = "エゼキエル書" Then
                ' 88 / 48 = 1.8333…
                page = CInt(page + 1.8333333333333333 * n1.Value)
            ElseIf c2.Text = "エゼキエル書" Then
                page = CInt(page + 1.8333333333333333 * n2.Value)
            ElseIf c3.Text = "エゼキエル書" Then
                page = CInt(page + 1.8333333333333333 * n3.Value)
            End If
        End If

        ' ダニエル書 is 12 chapters and 21 pages when ticked. 1.75 is exact, so 6 chapters from a
        ' running total of 0 give exactly 10.5. CInt rounds that to the even 10, not 11.
        If danierusyo.Checked = True Then
            hyou += 12
            page += 21
        Else
            If c1.Text = "ダニエル書" Then
                ' 21 / 12 = 1.75.
                page = CInt(page + 1.75 * n1.Value)
            ElseIf c2.Text = "ダニエル書" Then
                page = CInt(page + 1.75 * n2.Value)
            ElseIf c3.Text = "ダニエル書" Then
                page = CInt(page + 1.75 * n3.Value)
            End If
        End If

        ' ホセア書 is 14 chapters and 13 pages when ticked. Partly read, 10 chapters give 9.29 and add
        ' 9.
        If hoseasyo.Checked = True Then
            hyou += 14
            page += 13
        Else
            If c1.Text = "ホセア書" Then
                ' 13 / 14 = 0.9285…, another book with fewer pages than chapters.
                page = CInt(page + 0.9285714285714286 * n1.Value)
            ElseIf c2.Text = "ホセア書" Then
                page = CInt(page + 0.9285714285714286 * n2.Value)
            ElseIf c3.Text = "ホセア書" Then
                page = CInt(page + 0.9285714285714286 * n3.Value)
            End If
        End If

        ' ヨエル書 is 3 chapters and 5 pages when ticked. Partly read, 2 chapters give 3.33 and add 3.
        If yoerusyo.Checked = True Then
            hyou += 3
            page += 5
        Else
            If c1.Text = "ヨエル書" Then
                ' 5 / 3 = 1.6666…
                page = CInt(page + 1.6666666666666667 * n1.Value)
            ElseIf c2.Text = "ヨエル書" Then
                page = CInt(page + 1.6666666666666667 * n2.Value)
            ElseIf c3.Text = "ヨエル書" Then
                page = CInt(page + 1.6666666666666667 * n3.Value)
            End If
        End If

        ' アモス書 is 9 chapters and 10 pages when ticked. Partly read, 5 chapters give 5.56 and add
        ' 6.
        If amosusyo.Checked = True Then
            hyou += 9
            page += 10
        Else
            If c1.Text = "アモス書" Then
                ' 10 / 9 = 1.1111…
                page = CInt(page + 1.1111111111111112 * n1.Value)
            ElseIf c2.Text = "アモス書" Then
                page = CInt(page + 1.1111111111111112 * n2.Value)
            ElseIf c3.Text = "アモス書" Then
                page = CInt(page + 1.1111111111111112 * n3.Value)
            End If
        End If

        ' オバデヤ書 is 1 chapter and 1 page when ticked. With a factor of 1, a whole spinner count
        ' passes into page unchanged.
        If obadeyasyo.Checked = True Then
            hyou += 1
            page += 1
        Else
            If c1.Text = "オバデヤ書" Then
                ' The factor is 1 because this book's page and chapter counts are equal, 1 / 1.
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "オバデヤ書" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "オバデヤ書" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' ヨナ書 is 4 chapters and 4 pages, so the factor is again 1 and 3 chapters add 3 pages.
        If yonasyo.Checked = True Then
            hyou += 4
            page += 4
        Else
            If c1.Text = "ヨナ書" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "ヨナ書" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "ヨナ書" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' ミカ書 is 7 chapters and 7 pages, so its factor is 1.
        If mikasyo.Checked = True Then
            hyou += 7
            page += 7
        Else
            If c1.Text = "ミカ書" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "ミカ書" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "ミカ書" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' ナホム書 is 3 chapters and 3 pages, so its factor is 1.
        If nahomusyo.Checked = True Then
            hyou += 3
            page += 3
        Else
            If c1.Text = "ナホム書" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "ナホム書" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "ナホム書" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' ハバクク書 adds pages before chapters. The order does not matter here, because the two totals
        ' are separate. Partly read, 2 chapters give 2.67 and add 3.
        If habakukusyo.Checked = True Then
            page += 4
            hyou += 3
        Else
            If c1.Text = "ハバクク書" Then
                ' 4 / 3 = 1.3333…
                page = CInt(page + 1.3333333333333333 * n1.Value)
            ElseIf c2.Text = "ハバクク書" Then
                page = CInt(page + 1.3333333333333333 * n2.Value)
            ElseIf c3.Text = "ハバクク書" Then
                page = CInt(page + 1.3333333333333333 * n3.Value)
            End If
        End If

        ' ゼパニヤ書 has the same 3 chapters and 4 pages as ハバクク書, so it uses the same factor, 1.333.
        If zepaniyasyo.Checked = True Then
            hyou += 3
            page += 4
        Else
            If c1.Text = "ゼパニヤ書" Then
                page = CInt(page + 1.3333333333333333 * n1.Value)
            ElseIf c2.Text = "ゼパニヤ書" Then
                page = CInt(page + 1.3333333333333333 * n2.Value)
            ElseIf c3.Text = "ゼパニヤ書" Then
                page = CInt(page + 1.3333333333333333 * n3.Value)
            End If
        End If

        ' ハガイ書 is 2 chapters and 3 pages when ticked. One chapter gives exactly 1.5: from a
        ' running total of 0 that becomes 2, and from 2 it gives 3.5, which becomes 4.
        If hagaisyo.Checked = True Then
            hyou += 2
            page += 3
        Else
            If c1.Text = "ハガイ書" Then
                ' 3 / 2 = 1.5.
                page = CInt(page + 1.5 * n1.Value)
            ElseIf c2.Text = "ハガイ書" Then
                page = CInt(page + 1.5 * n2.Value)
            ElseIf c3.Text = "ハガイ書" Then
                page = CInt(page + 1.5 * n3.Value)
            End If
        End If

        ' ゼカリヤ書 is 14 chapters and 12 pages when ticked. Partly read, 7 chapters come to about 6.0
        ' and add 6.
        If zekariyasyo.Checked = True Then
            hyou += 14
            page += 12
        Else
            If c1.Text = "ゼカリヤ書" Then
                ' 12 / 14 = 0.8571…
                page = CInt(page + 0.8571428571428571 * n1.Value)
            ElseIf c2.Text = "ゼカリヤ書" Then
                page = CInt(page + 0.8571428571428571 * n2.Value)
            ElseIf c3.Text = "ゼカリヤ書" Then
                page = CInt(page + 0.8571428571428571 * n3.Value)
            End If
        End If

        ' マラキ書 is 4 chapters and 5 pages when ticked. 1.25 is exact, so 2 chapters from a running
        ' total of 0 give 2.5, which CInt rounds to the even 2.
        If marakisyo.Checked = True Then
            hyou += 4
            page += 5
        Else
            If c1.Text = "マラキ書" Then
                ' 5 / 4 = 1.25.
                page = CInt(page + 1.25 * n1.Value)
            ElseIf c2.Text = "マラキ書" Then
                page = CInt(page + 1.25 * n2.Value)
            ElseIf c3.Text = "マラキ書" Then
                page = CInt(page + 1.25 * n3.Value)
            End If
        End If

        ' マタイ, at index 39 in the saved flags, is 28 chapters and 55 pages when ticked. Partly
        ' read, 10 chapters give 19.64 and add 20.
        If matai.Checked = True Then
            hyou += 28
            page += 55
        Else
            If c1.Text = "マタイ" Then
                ' 55 / 28 = 1.9642…
                page = CInt(page + 1.9642857142857142 * n1.Value)
            ElseIf c2.Text = "マタイ" Then
                page = CInt(page + 1.9642857142857142 * n2.Value)
            ElseIf c3.Text = "マタイ" Then
                page = CInt(page + 1.9642857142857142 * n3.Value)
            End If
        End If

        ' マルコ is 16 chapters and 35 pages when ticked. 2.1875 is exact, so 4 chapters give 8.75
        ' and add 9.
        If maruko.Checked = True Then
            hyou += 16
            page += 35
        Else
            If c1.Text = "マルコ" Then
                ' 35 / 16 = 2.1875.
                page = CInt(page + 2.1875 * n1.Value)
            ElseIf c2.Text = "マルコ" Then
                page = CInt(page + 2.1875 * n2.Value)
            ElseIf c3.Text = "マルコ" Then
                page = CInt(page + 2.1875 * n3.Value)
            End If
        End If

        ' ルカ is 24 chapters and 61 pages when ticked. Partly read, 4 chapters give 10.17 and add
        ' 10.
        If ruka.Checked = True Then
            hyou += 24
            page += 61
        Else
            If c1.Text = "ルカ" Then
                ' 61 / 24 = 2.5416…, the largest factor of all 66 books.
                page = CInt(page + 2.5416666666666665 * n1.Value)
            ElseIf c2.Text = "ルカ" Then
                page = CInt(page + 2.5416666666666665 * n2.Value)
            ElseIf c3.Text = "ルカ" Then
                page = CInt(page + 2.5416666666666665 * n3.Value)
            End If
        End If

        ' The = comparison needs the whole text to match, so a combo reading ヨハネ第一 does not match
        ' ヨハネ here. ヨハネ is 21 chapters and 48 pages, and 3 chapters give 6.86, which adds 7.
        If yohane.Checked = True Then
            hyou += 21
            page += 48
        Else
            If c1.Text = "ヨハネ" Then
                ' 48 / 21 = 2.2857…
                page = CInt(page + 2.2857142857142856 * n1.Value)
            ElseIf c2.Text = "ヨハネ" Then
                page = CInt(page + 2.2857142857142856 * n2.Value)
            ElseIf c3.Text = "ヨハネ" Then
                page = CInt(page + 2.2857142857142856 * n3.Value)
            End If
        End If

        ' 使徒 is 28 chapters and 56 pages. With a factor of 2, 10 chapters add exactly 20 pages.
        If sito.Checked = True Then
            hyou += 28
            page += 56
        Else
            If c1.Text = "使徒" Then
                ' 56 / 28 = 2.
                page = CInt(page + 2 * n1.Value)
            ElseIf c2.Text = "使徒" Then
                page = CInt(page + 2 * n2.Value)
            ElseIf c3.Text = "使徒" Then
                page = CInt(page + 2 * n3.Value)
            End If
        End If

        ' ローマ is 16 chapters and 24 pages when ticked. 3 chapters from a running total of 0 give
        ' exactly 4.5, which rounds to the even 4.
        If rouma.Checked = True Then
            hyou += 16
            page += 24
        Else
            If c1.Text = "ローマ" Then
                ' 24 / 16 = 1.5.
                page = CInt(page + 1.5 * n1.Value)
            ElseIf c2.Text = "ローマ" Then
                page = CInt(page + 1.5 * n2.Value)
            ElseIf c3.Text = "ローマ" Then
                page = CInt(page + 1.5 * n3.Value)
            End If
        End If

        ' コリント第一 is 16 chapters and 25 pages when ticked. 8 chapters give exactly 12.5, which
        ' rounds to the even 12 from a running total of 0.
        If korinntodaiiti.Checked = True Then
            hyou += 16
            page += 25
        Else
            If c1.Text = "コリント第一" Then
                ' 25 / 16 = 1.5625.
                page = CInt(page + 1.5625 * n1.Value)
            ElseIf c2.Text = "コリント第一" Then
                page = CInt(page + 1.5625 * n2.Value)
            ElseIf c3.Text = "コリント第一" Then
                page = CInt(page + 1.5625 * n3.Value)
            End If
        End If

        ' コリント第二 is 13 chapters and 17 pages when ticked. Partly read, 5 chapters give 6.54 and
        ' add 7.
        If korinntodaini.Checked = True Then
            hyou += 13
            page += 17
        Else
            If c1.Text = "コリント第二" Then
                ' 17 / 13 = 1.3076…
                page = CInt(page + 1.3076923076923077 * n1.Value)
            ElseIf c2.Text = "コリント第二" Then
                page = CInt(page + 1.3076923076923077 * n2.Value)
            ElseIf c3.Text = "コリント第二" Then
                page = CInt(page + 1.3076923076923077 * n3.Value)
            End If
        End If

        ' ガラテア's factor 1.5 is its 9 pages over 6 chapters. 5 chapters from a running total of 0
        ' give 7.5, which rounds to the even 8.
        If garatea.Checked = True Then
            hyou += 6
            page += 9
        Else
            If c1.Text = "ガラテア" Then
                page = CInt(page + 1.5 * n1.Value)
            ElseIf c2.Text = "ガラテア" Then
                page = CInt(page + 1.5 * n2.Value)
            ElseIf c3.Text = "ガラテア" Then
                page = CInt(page + 1.5 * n3.Value)
            End If
        End If

        ' エフェソス's factor 1.333 is its 8 pages over 6 chapters. 3 chapters come to about 4.0 and
        ' add 4.
        If ehulesosu.Checked = True Then
            hyou += 6
            page += 8
        Else
            If c1.Text = "エフェソス" Then
                page = CInt(page + 1.3333333333333333 * n1.Value)
            ElseIf c2.Text = "エフェソス" Then
                page = CInt(page + 1.3333333333333333 * n2.Value)
            ElseIf c3.Text = "エフェソス" Then
                page = CInt(page + 1.3333333333333333 * n3.Value)
            End If
        End If

        ' フィリピ's factor 1.5 is its 6 pages over 4 chapters. 3 chapters from a running total of 0
        ' give 4.5, which becomes 4.
        If huliripi.Checked = True Then
            hyou += 4
            page += 6
        Else
            If c1.Text = "フィリピ" Then
                page = CInt(page + 1.5 * n1.Value)
            ElseIf c2.Text = "フィリピ" Then
                page = CInt(page + 1.5 * n2.Value)
            ElseIf c3.Text = "フィリピ" Then
                page = CInt(page + 1.5 * n3.Value)
            End If
        End If

        ' コロサイ has the same 4 chapters, 6 pages and factor 1.5. One chapter from a running total
        ' of 0 gives 1.5, which becomes 2.
        If korosai.Checked = True Then
            hyou += 4
            page += 6
        Else
            If c1.Text = "コロサイ" Then
                page = CInt(page + 1.5 * n1.Value)
            ElseIf c2.Text = "コロサイ" Then
                page = CInt(page + 1.5 * n2.Value)
            ElseIf c3.Text = "コロサイ" Then
                page = CInt(page + 1.5 * n3.Value)
            End If
        End If

        ' テサロニケ第一 is 5 chapters and 5 pages, so its factor is 1.
        If tesaronikedaiiti.Checked = True Then
            hyou += 5
            page += 5
        Else
            If c1.Text = "テサロニケ第一" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "テサロニケ第一" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "テサロニケ第一" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' テサロニケ第二 is 3 chapters and 3 pages, so its factor is 1.
        If tesaronikedaini.Checked = True Then
            hyou += 3
            page += 3
        Else
            If c1.Text = "テサロニケ第二" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "テサロニケ第二" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "テサロニケ第二" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' テモテ第一 is 6 chapters and 6 pages, so its factor is 1.
        If temotedaiiti.Checked = True Then
            hyou += 6
            page += 6
        Else
            If c1.Text = "テモテ第一" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "テモテ第一" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "テモテ第一" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' テモテ第二's factor 1.25 is its 5 pages over 4 chapters. 3 chapters give 3.75 and add 4,
        ' while 2 chapters give 2.5, which becomes 2 from a running total of 0.
        If temotedaini.Checked = True Then
            hyou += 4
            page += 5
        Else
            If c1.Text = "テモテ第二" Then
                page = CInt(page + 1.25 * n1.Value)
            ElseIf c2.Text = "テモテ第二" Then
                page = CInt(page + 1.25 * n2.Value)
            ElseIf c3.Text = "テモテ第二" Then
                page = CInt(page + 1.25 * n3.Value)
            End If
        End If

        ' テトス is 3 chapters and 3 pages, so its factor is 1.
        If tetosu.Checked = True Then
            hyou += 3
            page += 3
        Else
            If c1.Text = "テトス" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "テトス" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "テトス" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' フィレモン is 1 chapter and 1 page, so its factor is 1.
        If huliremonn.Checked = True Then
            hyou += 1
            page += 1
        Else
            If c1.Text = "フィレモン" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "フィレモン" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "フィレモン" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' ヘブライ is 13 chapters and 18 pages when ticked. Partly read, 5 chapters give 6.92 and add
        ' 7.
        If heburai.Checked = True Then
            hyou += 13
            page += 18
        Else
            If c1.Text = "ヘブライ" Then
                ' 18 / 13 = 1.3846…
                page = CInt(page + 1.3846153846153846 * n1.Value)
            ElseIf c2.Text = "ヘブライ" Then
                page = CInt(page + 1.3846153846153846 * n2.Value)
            ElseIf c3.Text = "ヘブライ" Then
                page = CInt(page + 1.3846153846153846 * n3.Value)
            End If
        End If

        ' ヤコブ's factor 1.2 is its 6 pages over 5 chapters. 3 chapters give 3.6 and add 4.
        If yakobu.Checked = True Then
            hyou += 5
            page += 6
        Else
            If c1.Text = "ヤコブ" Then
                page = CInt(page + 1.2 * n1.Value)
            ElseIf c2.Text = "ヤコブ" Then
                page = CInt(page + 1.2 * n2.Value)
            ElseIf c3.Text = "ヤコブ" Then
                page = CInt(page + 1.2 * n3.Value)
            End If
        End If

        ' ペテロ第一's factor 1.4 is its 7 pages over 5 chapters. 3 chapters give 4.2 and add 4.
        If peterodaiiti.Checked = True Then
            hyou += 5
            page += 7
        Else
            If c1.Text = "ペテロ第一" Then
                page = CInt(page + 1.4 * n1.Value)
            ElseIf c2.Text = "ペテロ第一" Then
                page = CInt(page + 1.4 * n2.Value)
            ElseIf c3.Text = "ペテロ第一" Then
                page = CInt(page + 1.4 * n3.Value)
            End If
        End If

        ' ペテロ第二's factor 1.333 is its 4 pages over 3 chapters. 2 chapters give 2.67 and add 3.
        If peterodaini.Checked = True Then
            hyou += 3
            page += 4
        Else
            If c1.Text = "ペテロ第二" Then
                page = CInt(page + 1.3333333333333333 * n1.Value)
            ElseIf c2.Text = "ペテロ第二" Then
                page = CInt(page + 1.3333333333333333 * n2.Value)
            ElseIf c3.Text = "ペテロ第二" Then
                page = CInt(page + 1.3333333333333333 * n3.Value)
            End If
        End If

        ' ヨハネ第一's factor 1.2 is its 6 pages over 5 chapters. 2 chapters give 2.4 and add 2.
        If yohanedaiiti.Checked = True Then
            hyou += 5
            page += 6
        Else
            If c1.Text = "ヨハネ第一" Then
                page = CInt(page + 1.2 * n1.Value)
            ElseIf c2.Text = "ヨハネ第一" Then
                page = CInt(page + 1.2 * n2.Value)
            ElseIf c3.Text = "ヨハネ第一" Then
                page = CInt(page + 1.2 * n3.Value)
            End If
        End If

        ' ヨハネ第二 is 1 chapter and 1 page, so its factor is 1.
        If yohanedaini.Checked = True Then
            hyou += 1
            page += 1
        Else
            If c1.Text = "ヨハネ第二" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "ヨハネ第二" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "ヨハネ第二" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' ヨハネ第三 is 1 chapter and 1 page, so its factor is 1.
        If yohanedaisann.Checked = True Then
            hyou += 1
            page += 1
        Else
            If c1.Text = "ヨハネ第三" Then
                page = CInt(page + 1 * n1.Value)
            ElseIf c2.Text = "ヨハネ第三" Then
                page = CInt(page + 1 * n2.Value)
            ElseIf c3.Text = "ヨハネ第三" Then
                page = CInt(page + 1 * n3.Value)
            End If
        End If

        ' ユダ is 1 chapter but 2 pages when ticked.
        If yuda.Checked = True Then
            hyou += 1
            page += 2
        Else
            If c1.Text = "ユダ" Then
                ' One chapter over two pages gives a factor of 2.
                page = CInt(page + 2 * n1.Value)
            ElseIf c2.Text = "ユダ" Then
                page = CInt(page + 2 * n2.Value)
            ElseIf c3.Text = "ユダ" Then
                page = CInt(page + 2 * n3.Value)
            End If
        End If

        ' 啓示 is the last of the 66 blocks, with 22 chapters and 26 pages. After it, page holds the
        ' total used for the pages left, the percentage and the progress bar. Partly read, 11
        ' chapters come to about 13.0 and add 13.
        If keiji.Checked = True Then
            hyou += 22
            page += 26
        Else
            If c1.Text = "啓示" Then
                ' 26 / 22 = 1.1818…
                page = CInt(page + 1.1818181818181819 * n1.Value)
            ElseIf c2.Text = "啓示" Then
                page = CInt(page + 1.1818181818181819 * n2.Value)
            ElseIf c3.Text = "啓示" Then
                page = CInt(page + 1.1818181818181819 * n3.Value)
            End If
        End If

        ' As with pages above, a spinner's count is added only when its combo's book is not ticked
        ' and no earlier combo names it. NumericUpDown.Value is a Decimal, so each sum is converted
        ' back to Integer on assignment.
        Dim ticked As New List(Of String)
        ' The page blocks above test each book's check box by its name, while this loop collects
        ' the Text of the check boxes found directly in GroupBox1.Controls. The two agree only
        ' when every book's box sits directly in GroupBox1 and its Text is spelled exactly like
        ' the book's name in the combos.
        For Each b As System.Windows.Forms.CheckBox In GroupBox1.Controls.OfType(Of System.Windows.Forms.CheckBox)()
            ' Only the box's Text is kept, so the skip tests below work by matching a combo's text
            ' against the ticked box captions.
            If b.Checked Then ticked.Add(b.Text)
        Next
        ' c1 is never a repeat, so its count is skipped only when its book is ticked. For example,
        ' with c1 on an unticked 詩編 at 30 and nothing else read, hyou becomes 30 and the chapters
        ' left show 1189 − 30 = 1159. A c1 text that names no book still adds its count here,
        ' though it added no pages above.
        If Not ticked.Contains(c1.Text) Then hyou += n1.Value
        ' VB's And evaluates both sides, which is harmless here because both sides are plain
        ' comparisons. For example, with c1 and c2 both on 詩編, n1 at 10 and n2 at 20, hyou gains
        ' only 10, which matches the page blocks, where only c1's count was scaled.
        If Not ticked.Contains(c2.Text) And c2.Text <> c1.Text Then hyou += n2.Value
        ' c3 is compared with both earlier combos, so it counts only for a book that neither c1
        ' nor c2 names.
        If Not ticked.Contains(c3.Text) And c3.Text <> c1.Text And c3.Text <> c2.Text Then hyou += n3.Value

        ' Both end dates count, whatever the time of day each picker holds. The same date in d1
        ' and d2 gives 0 + 1 = 1 day, and the first to the last day of a 365-day year gives
        ' 364 + 1 = 365.
        nissuu = DateDiff(DateInterval.Day, d1.Value.Date, d2.Value.Date)
        nissuu += 1
        ' A d2 before d1 leaves no day to read in, so nothing is worked out or saved.
        If nissuu < 1 Then
            ' For example, a d2 one day before d1 gives −1 + 1 = 0, so this message is shown. page
            ' has already been updated by the blocks above, while the other result labels and the
            ' progress bar keep what the previous click showed.
            Rkekka.Text = "目標の日を現在の日付以降にしてください"
            ' Cleared so that an old daily page amount does not stand next to the date message.
            Rpage.Text = ""
            ' Leaving here also skips the rewrite of data.ini, so the file keeps what it held
            ' before this click.
            Exit Sub
        End If
        ' Rounded to one decimal. With nothing read and 365 days, 1189 / 365 = 3.257… shows as 3.3
        ' chapters a day.
        nitijansyou = CDec(Math.Round((zennsyou - hyou) / nissuu, 1))
        ' Same calculation for pages. Nothing read over 365 days gives 1912 / 365 = 5.238…, which
        ' shows as 5.2 pages a day.
        nitijanpage = CDec(Math.Round((1912 - page) / nissuu, 1))
        ' page / 19.12 is rounded to a whole number, so page 956 shows 50 and all 1912 pages show
        ' 100. Math.Round on a Double rounds a value ending in .5 to the even neighbour.
        traberu1.Text = Math.Round(page / 19.12)
        ' For example, page 500 gives 500 / 19.12 = 26.15, which rounds to 26, and the label then
        ' reads 26%.
        traberu1.Text += "%"
        ' & binds more loosely than -, so zennsyou - hyou and 1912 - page are worked out before
        ' being joined to the text.
        Lniti.Text = nissuu & "日"
        ' For example, hyou 100 shows 1089章.
        Lsyou.Text = zennsyou - hyou & "章"
        ' 約 fits because page is built from rounded per-book shares. For example, page 300 shows
        ' 約1612ページ.
        Lpage.Text = "約" & 1912 - page & "ページ"
        ' Joining a Decimal with & formats it for the current culture, so the decimal mark in 3.3
        ' can differ on other system settings.
        Rkekka.Text = "一日" & nitijansyou & "章読むと目標の日までに通読することができます"
        ' This sentence uses nitijanpage, the page counterpart of the chapter amount on the line
        ' before.
        Rpage.Text = "一日約" & nitijanpage & "ページ読むと目標の日までに通読することができます"

        ' ProgressBar.Value throws ArgumentOutOfRangeException if page lies outside tpro's Minimum
        ' to Maximum range.
        tpro.Value = page

        ' Opening for append and closing at once makes sure the file exists before Kill. Kill on a
        ' missing file throws FileNotFoundException, so without this step the very first save
        ' would fail. CurDir is the process's current directory, which need not be the program's
        ' own folder.
        FileOpen(1, CurDir() & "\data.ini", OpenMode.Append)
        FileClose(1)
        ' The file is deleted here and reopened at once, so nothing from an earlier save survives
        ' into the new content.
        Kill(CurDir() & "\data.ini")

        ' Append mode on a file that was just deleted starts from an empty file, so everything
        ' written below replaces the whole content instead of adding to it. File number 1 must not
        ' already be open anywhere else, or FileOpen throws.
        FileOpen(1, CurDir() & "\data.ini", OpenMode.Append)

        ' lode is not reset here. If none of data1 to data5 is checked, it keeps its previous
        ' value and that slot receives this click's state. If lode is outside 1 to 5, no slot is
        ' refreshed, but all five are still written below.
        If data1.Checked = True Then
            ' If more than one of data1 to data5 is checked, the lowest-numbered one wins, because
            ' the tests run in order through ElseIf.
            lode = 1
        ElseIf data2.Checked = True Then
            lode = 2
        ElseIf data3.Checked = True Then
            lode = 3
        ElseIf data4.Checked = True Then
            lode = 4
        ElseIf data5.Checked = True Then
            lode = 5
        End If

        ' Only the chosen slot's block runs. The other four slots' flag arrays and fields are left
        ' as they are and written out unchanged further down.
        If lode = 1 Then


            ' The slot's flags are cleared first so that a book unticked since the last save is
            ' stored as 0. Without this, an old 1 would stay.
            For count = 0 To 65
                syo1(count) = 0
            Next
            ' Indexes 0 to 65 follow the book order of the page calculation, from 0 for 創世記 to 65
            ' for 啓示. Each index must mean the same book in every slot.
            If souseiki.Checked = True Then
                ' A ticked book sets its index to 1, and an unticked book keeps the 0 written by
                ' the loop above.
                syo1(0) = 1
            End If

            If syutuejiputoki.Checked = True Then
                syo1(1) = 1
            End If

            If rebiki.Checked = True Then
                syo1(2) = 1
            End If

            If minnsuuki.Checked = True Then
                syo1(3) = 1
            End If

            If sinnmeiki.Checked = True Then
                syo1(4) = 1
            End If

            If yosyuaki.Checked = True Then
                syo1(5) = 1
            End If

            If sabakibitonosyo.Checked = True Then
                syo1(6) = 1
            End If

            If rutuki.Checked = True Then
                syo1(7) = 1
            End If

            If samuerukidaiiti.Checked = True Then
                syo1(8) = 1
            End If

            If samuerukidaini.Checked = True Then
                syo1(9) = 1
            End If

            If retuoukidaiiti.Checked = True Then
                syo1(10) = 1
            End If

            If retuoukidaini.Checked = True Then
                syo1(11) = 1
            End If

            If rekidaidaiiti.Checked = True Then
                syo1(12) = 1
            End If

            If rekidaidaini.Checked = True Then
                syo1(13) = 1
            End If

            If ezuraki.Checked = True Then
                syo1(14) = 1
            End If

            If nehemiyaki.Checked = True Then
                syo1(15) = 1
            End If

            If esuteruki.Checked = True Then
                syo1(16) = 1
            End If

            If yobuki.Checked = True Then
                syo1(17) = 1
            End If

            If sihenn.Checked = True Then
                syo1(18) = 1
            End If

            If sinngenn.Checked = True Then
                syo1(19) = 1
            End If

            If denndounosyo.Checked = True Then
                syo1(20) = 1
            End If

            If soromonnnouta.Checked = True Then
                syo1(21) = 1
            End If

            If izayasyo.Checked = True Then
                syo1(22) = 1
            End If

            If eremiyasyo.Checked = True Then
                syo1(23) = 1
            End If

            If aika.Checked = True Then
                syo1(24) = 1
            End If

            If ezekierusyo.Checked = True Then
                syo1(25) = 1
            End If

            If danierusyo.Checked = True Then
                syo1(26) = 1
            End If

            If hoseasyo.Checked = True Then
                syo1(27) = 1
            End If

            If yoerusyo.Checked = True Then
                syo1(28) = 1
            End If

            If amosusyo.Checked = True Then
                syo1(29) = 1
            End If

            If obadeyasyo.Checked = True Then
                syo1(30) = 1
            End If

            If yonasyo.Checked = True Then
                syo1(31) = 1
            End If

            If mikasyo.Checked = True Then
                syo1(32) = 1
            End If

            If nahomusyo.Checked = True Then
                syo1(33) = 1
            End If

            If habakukusyo.Checked = True Then
                syo1(34) = 1
            End If

            If zepaniyasyo.Checked = True Then
                syo1(35) = 1
            End If

            If hagaisyo.Checked = True Then
                syo1(36) = 1
            End If

            If zekariyasyo.Checked = True Then
                syo1(37) = 1
            End If

            If marakisyo.Checked = True Then
                syo1(38) = 1
            End If

            If matai.Checked = True Then
                ' Index 39 is マタイ, matching the order in which the page blocks run.
                syo1(39) = 1
            End If

            If maruko.Checked = True Then
                syo1(40) = 1
            End If

            If ruka.Checked = True Then
                syo1(41) = 1
            End If

            If yohane.Checked = True Then
                syo1(42) = 1
            End If

            If sito.Checked = True Then
                syo1(43) = 1
            End If

            If rouma.Checked = True Then
                syo1(44) = 1
            End If

            If korinntodaiiti.Checked = True Then
                syo1(45) = 1
            End If

            If korinntodaini.Checked = True Then
                syo1(46) = 1
            End If

            If garatea.Checked = True Then
                syo1(47) = 1
            End If

            If ehulesosu.Checked = True Then
                syo1(48) = 1
            End If

            If huliripi.Checked = True Then
                syo1(49) = 1
            End If

            If korosai.Checked = True Then
                syo1(50) = 1
            End If

            If tesaronikedaiiti.Checked = True Then
                syo1(51) = 1
            End If

            If tesaronikedaini.Checked = True Then
                syo1(52) = 1
            End If

            If temotedaiiti.Checked = True Then
                syo1(53) = 1
            End If

            If temotedaini.Checked = True Then
                syo1(54) = 1
            End If

            If tetosu.Checked = True Then
                syo1(55) = 1
            End If

            If huliremonn.Checked = True Then
                syo1(56) = 1
            End If

            If heburai.Checked = True Then
                syo1(57) = 1
            End If

            If yakobu.Checked = True Then
                syo1(58) = 1
            End If

            If peterodaiiti.Checked = True Then
                syo1(59) = 1
            End If

            If peterodaini.Checked = True Then
                syo1(60) = 1
            End If

            If yohanedaiiti.Checked = True Then
                syo1(61) = 1
            End If

            If yohanedaini.Checked = True Then
                syo1(62) = 1
            End If

            If yohanedaisann.Checked = True Then
                syo1(63) = 1
            End If

            If yuda.Checked = True Then
                syo1(64) = 1
            End If

            If keiji.Checked = True Then
                ' Index 65 is the top of the range cleared above and written below. A change in
                ' the book list would need new bounds and indexes in all five slots and in the
                ' write loops.
                syo1(65) = 1
            End If
            ' Only the combo texts, the spinner counts and the target date d2 go into the slot. d1
            ' and the computed results are not stored. CInt rounds each Decimal spinner value to a
            ' whole number.
            l11 = c1.Text
            ' CInt rounds half to even, so a spinner value of 2.5 would be stored as 2.
            l12 = CInt(n1.Value)
            l13 = c2.Text
            l14 = CInt(n2.Value)
            l15 = c3.Text
            l16 = CInt(n3.Value)
            ' d2.Value is stored with its time of day, while the day count above uses only d2's
            ' date.
            l17 = d2.Value

        ElseIf lode = 2 Then
            ' Cleared first for the same reason as slot 1.
            For count = 0 To 65
                syo2(count) = 0
            Next
            ' Same index order as slot 1.
            If souseiki.Checked = True Then
                syo2(0) = 1
            End If

            If syutuejiputoki.Checked = True Then
                syo2(1) = 1
            End If

            If rebiki.Checked = True Then
                syo2(2) = 1
            End If

            If minnsuuki.Checked = True Then
                syo2(3) = 1
            End If

            If sinnmeiki.Checked = True Then
                syo2(4) = 1
            End If

            If yosyuaki.Checked = True Then
                syo2(5) = 1
            End If

            If sabakibitonosyo.Checked = True Then
                syo2(6) = 1
            End If

            If rutuki.Checked = True Then
                syo2(7) = 1
            End If

            If samuerukidaiiti.Checked = True Then
                syo2(8) = 1
            End If

            If samuerukidaini.Checked = True Then
                syo2(9) = 1
            End If

            If retuoukidaiiti.Checked = True Then
                syo2(10) = 1
            End If

            If retuoukidaini.Checked = True Then
                syo2(11) = 1
            End If

            If rekidaidaiiti.Checked = True Then
                syo2(12) = 1
            End If

            If rekidaidaini.Checked = True Then
                syo2(13) = 1
            End If

            If ezuraki.Checked = True Then
                syo2(14) = 1
            End If

            If nehemiyaki.Checked = True Then
                syo2(15) = 1
            End If

            If esuteruki.Checked = True Then
                syo2(16) = 1
            End If

            If yobuki.Checked = True Then
                syo2(17) = 1
            End If

            If sihenn.Checked = True Then
                syo2(18) = 1
            End If

            If sinngenn.Checked = True Then
                syo2(19) = 1
            End If

            If denndounosyo.Checked = True Then
                syo2(20) = 1
            End If

            If soromonnnouta.Checked = True Then
                syo2(21) = 1
            End If

            If izayasyo.Checked = True Then
                syo2(22) = 1
            End If

            If eremiyasyo.Checked = True Then
                syo2(23) = 1
            End If

            If aika.Checked = True Then
                syo2(24) = 1
            End If

            If ezekierusyo.Checked = True Then
                syo2(25) = 1
            End If

            If danierusyo.Checked = True Then
                syo2(26) = 1
            End If

            If hoseasyo.Checked = True Then
                syo2(27) = 1
            End If

            If yoerusyo.Checked = True Then
                syo2(28) = 1
            End If

            If amosusyo.Checked = True Then
                syo2(29) = 1
            End If

            If obadeyasyo.Checked = True Then
                syo2(30) = 1
            End If

            If yonasyo.Checked = True Then
                syo2(31) = 1
            End If

            If mikasyo.Checked = True Then
                syo2(32) = 1
            End If

            If nahomusyo.Checked = True Then
                syo2(33) = 1
            End If

            If habakukusyo.Checked = True Then
                syo2(34) = 1
            End If

            If zepaniyasyo.Checked = True Then
                syo2(35) = 1
            End If

            If hagaisyo.Checked = True Then
                syo2(36) = 1
            End If

            If zekariyasyo.Checked = True Then
                syo2(37) = 1
            End If

            If marakisyo.Checked = True Then
                syo2(38) = 1
            End If

            If matai.Checked = True Then
                syo2(39) = 1
            End If

            If maruko.Checked = True Then
                syo2(40) = 1
            End If

            If ruka.Checked = True Then
                syo2(41) = 1
            End If

            If yohane.Checked = True Then
                syo2(42) = 1
            End If

            If sito.Checked = True Then
                syo2(43) = 1
            End If

            If rouma.Checked = True Then
                syo2(44) = 1
            End If

            If korinntodaiiti.Checked = True Then
                syo2(45) = 1
            End If

            If korinntodaini.Checked = True Then
                syo2(46) = 1
            End If

            If garatea.Checked = True Then
                syo2(47) = 1
            End If

            If ehulesosu.Checked = True Then
                syo2(48) = 1
            End If

            If huliripi.Checked = True Then
                syo2(49) = 1
            End If

            If korosai.Checked = True Then
                syo2(50) = 1
            End If

            If tesaronikedaiiti.Checked = True Then
                syo2(51) = 1
            End If

            If tesaronikedaini.Checked = True Then
                syo2(52) = 1
            End If

            If temotedaiiti.Checked = True Then
                syo2(53) = 1
            End If

            If temotedaini.Checked = True Then
                syo2(54) = 1
            End If

            If tetosu.Checked = True Then
                syo2(55) = 1
            End If

            If huliremonn.Checked = True Then
                syo2(56) = 1
            End If

            If heburai.Checked = True Then
                syo2(57) = 1
            End If

            If yakobu.Checked = True Then
                syo2(58) = 1
            End If

            If peterodaiiti.Checked = True Then
                syo2(59) = 1
            End If

            If peterodaini.Checked = True Then
                syo2(60) = 1
            End If

            If yohanedaiiti.Checked = True Then
                syo2(61) = 1
            End If

            If yohanedaini.Checked = True Then
                syo2(62) = 1
            End If

            If yohanedaisann.Checked = True Then
                syo2(63) = 1
            End If

            If yuda.Checked = True Then
                syo2(64) = 1
            End If

            If keiji.Checked = True Then
                syo2(65) = 1
            End If

            ' Same fields as slot 1, held in this slot's own variables.
            l21 = c1.Text

            ' Slot 2's counts, like slot 1's, are stored as whole numbers rounded by CInt.
            l22 = CInt(n1.Value)

            l23 = c2.Text

            l24 = CInt(n2.Value)

            l25 = c3.Text

            l26 = CInt(n3.Value)

            ' Slot 2's date is written last in its group, as record 147 of data.ini.
            l27 = d2.Value

        ElseIf lode = 3 Then

            ' Cleared first for the same reason as slot 1.
            For count = 0 To 65
                syo3(count) = 0
            Next
            ' Same index order as slot 1, from 0 for 創世記 to 65 for 啓示.
            If souseiki.Checked = True Then
                syo3(0) = 1
            End If

            If syutuejiputoki.Checked = True Then
                syo3(1) = 1
            End If

            If rebiki.Checked = True Then
                syo3(2) = 1
            End If

            If minnsuuki.Checked = True Then
                syo3(3) = 1
            End If

            If sinnmeiki.Checked = True Then
                syo3(4) = 1
            End If

            If yosyuaki.Checked = True Then
                syo3(5) = 1
            End If

            If sabakibitonosyo.Checked = True Then
                syo3(6) = 1
            End If

            If rutuki.Checked = True Then
                syo3(7) = 1
            End If

            If samuerukidaiiti.Checked = True Then
                syo3(8) = 1
            End If

            If samuerukidaini.Checked = True Then
                syo3(9) = 1
            End If

            If retuoukidaiiti.Checked = True Then
                syo3(10) = 1
            End If

            If retuoukidaini.Checked = True Then
                syo3(11) = 1
            End If

            If rekidaidaiiti.Checked = True Then
                syo3(12) = 1
            End If

            If rekidaidaini.Checked = True Then
                syo3(13) = 1
            End If

            If ezuraki.Checked = True Then
                syo3(14) = 1
            End If

            If nehemiyaki.Checked = True Then
                syo3(15) = 1
            End If

            If esuteruki.Checked = True Then
                syo3(16) = 1
            End If

            If yobuki.Checked = True Then
                syo3(17) = 1
            End If

            If sihenn.Checked = True Then
                syo3(18) = 1
            End If

            If sinngenn.Checked = True Then
                syo3(19) = 1
            End If

            If denndounosyo.Checked = True Then
                syo3(20) = 1
            End If

            If soromonnnouta.Checked = True Then
                syo3(21) = 1
            End If

            If izayasyo.Checked = True Then
                syo3(22) = 1
            End If

            If eremiyasyo.Checked = True Then
                syo3(23) = 1
            End If

            If aika.Checked = True Then
                syo3(24) = 1
            End If

            If ezekierusyo.Checked = True Then
                syo3(25) = 1
            End If

            If danierusyo.Checked = True Then
                syo3(26) = 1
            End If

            If hoseasyo.Checked = True Then
                syo3(27) = 1
            End If

            If yoerusyo.Checked = True Then
                syo3(28) = 1
            End If

            If amosusyo.Checked = True Then
                syo3(29) = 1
            End If

            If obadeyasyo.Checked = True Then
                syo3(30) = 1
            End If

            If yonasyo.Checked = True Then
                syo3(31) = 1
            End If

            If mikasyo.Checked = True Then
                syo3(32) = 1
            End If

            If nahomusyo.Checked = True Then
                syo3(33) = 1
            End If

            If habakukusyo.Checked = True Then
                syo3(34) = 1
            End If

            If zepaniyasyo.Checked = True Then
                syo3(35) = 1
            End If

            If hagaisyo.Checked = True Then
                syo3(36) = 1
            End If

            If zekariyasyo.Checked = True Then
                syo3(37) = 1
            End If

            If marakisyo.Checked = True Then
                syo3(38) = 1
            End If

            If matai.Checked = True Then
                syo3(39) = 1
            End If

            If maruko.Checked = True Then
                syo3(40) = 1
            End If

            If ruka.Checked = True Then
                syo3(41) = 1
            End If

            If yohane.Checked = True Then
                syo3(42) = 1
            End If

            If sito.Checked = True Then
                syo3(43) = 1
            End If

            If rouma.Checked = True Then
                syo3(44) = 1
            End If

            If korinntodaiiti.Checked = True Then
                syo3(45) = 1
            End If

            If korinntodaini.Checked = True Then
                syo3(46) = 1
            End If

            If garatea.Checked = True Then
                syo3(47) = 1
            End If

            If ehulesosu.Checked = True Then
                syo3(48) = 1
            End If

            If huliripi.Checked = True Then
                syo3(49) = 1
            End If

            If korosai.Checked = True Then
                syo3(50) = 1
            End If

            If tesaronikedaiiti.Checked = True Then
                syo3(51) = 1
            End If

            If tesaronikedaini.Checked = True Then
                syo3(52) = 1
            End If

            If temotedaiiti.Checked = True Then
                syo3(53) = 1
            End If

            If temotedaini.Checked = True Then
                syo3(54) = 1
            End If

            If tetosu.Checked = True Then
                syo3(55) = 1
            End If

            If huliremonn.Checked = True Then
                syo3(56) = 1
            End If

            If heburai.Checked = True Then
                syo3(57) = 1
            End If

            If yakobu.Checked = True Then
                syo3(58) = 1
            End If

            If peterodaiiti.Checked = True Then
                syo3(59) = 1
            End If

            If peterodaini.Checked = True Then
                syo3(60) = 1
            End If

            If yohanedaiiti.Checked = True Then
                syo3(61) = 1
            End If

            If yohanedaini.Checked = True Then
                syo3(62) = 1
            End If

            If yohanedaisann.Checked = True Then
                syo3(63) = 1
            End If

            If yuda.Checked = True Then
                syo3(64) = 1
            End If

            If keiji.Checked = True Then
                syo3(65) = 1
            End If

            ' Same fields as slot 1, held in this slot's own variables.
            l31 = c1.Text

            ' The rounded first count of slot 3, written as record 215.
            l32 = CInt(n1.Value)

            l33 = c2.Text

            l34 = CInt(n2.Value)

            l35 = c3.Text

            l36 = CInt(n3.Value)

            ' Slot 3's date, written as record 220.
            l37 = d2.Value

        ElseIf lode = 4 Then

            ' Cleared first for the same reason as slot 1.
            For count = 0 To 65
                syo4(count) = 0
            Next
            ' Same index order as slot 1, so syo4(18) is 詩編 just as syo1(18) is.
            If souseiki.Checked = True Then
                syo4(0) = 1
            End If

            If syutuejiputoki.Checked = True Then
                syo4(1) = 1
            End If

            If rebiki.Checked = True Then
                syo4(2) = 1
            End If

            If minnsuuki.Checked = True Then
                syo4(3) = 1
            End If

            If sinnmeiki.Checked = True Then
                syo4(4) = 1
            End If

            If yosyuaki.Checked = True Then
                syo4(5) = 1
            End If

            If sabakibitonosyo.Checked = True Then
                syo4(6) = 1
            End If

            If rutuki.Checked = True Then
                syo4(7) = 1
            End If

            If samuerukidaiiti.Checked = True Then
                syo4(8) = 1
            End If

            If samuerukidaini.Checked = True Then
                syo4(9) = 1
            End If

            If retuoukidaiiti.Checked = True Then
                syo4(10) = 1
            End If

            If retuoukidaini.Checked = True Then
                syo4(11) = 1
            End If

            If rekidaidaiiti.Checked = True Then
                syo4(12) = 1
            End If

            If rekidaidaini.Checked = True Then
                syo4(13) = 1
            End If

            If ezuraki.Checked = True Then
                syo4(14) = 1
            End If

            If nehemiyaki.Checked = True Then
                syo4(15) = 1
            End If

            If esuteruki.Checked = True Then
                syo4(16) = 1
            End If

            If yobuki.Checked = True Then
                syo4(17) = 1
            End If

            If sihenn.Checked = True Then
                syo4(18) = 1
            End If

            If sinngenn.Checked = True Then
                syo4(19) = 1
            End If

            If denndounosyo.Checked = True Then
                syo4(20) = 1
            End If

            If soromonnnouta.Checked = True Then
                syo4(21) = 1
            End If

            If izayasyo.Checked = True Then
                syo4(22) = 1
            End If

            If eremiyasyo.Checked = True Then
                syo4(23) = 1
            End If

            If aika.Checked = True Then
                syo4(24) = 1
            End If

            If ezekierusyo.Checked = True Then
                syo4(25) = 1
            End If

            If danierusyo.Checked = True Then
                syo4(26) = 1
            End If

            If hoseasyo.Checked = True Then
                syo4(27) = 1
            End If

            If yoerusyo.Checked = True Then
                syo4(28) = 1
            End If

            If amosusyo.Checked = True Then
                syo4(29) = 1
            End If

            If obadeyasyo.Checked = True Then
                syo4(30) = 1
            End If

            If yonasyo.Checked = True Then
                syo4(31) = 1
            End If

            If mikasyo.Checked = True Then
                syo4(32) = 1
            End If

            If nahomusyo.Checked = True Then
                syo4(33) = 1
            End If

            If habakukusyo.Checked = True Then
                syo4(34) = 1
            End If

            If zepaniyasyo.Checked = True Then
                syo4(35) = 1
            End If

            If hagaisyo.Checked = True Then
                syo4(36) = 1
            End If

            If zekariyasyo.Checked = True Then
                syo4(37) = 1
            End If

            If marakisyo.Checked = True Then
                syo4(38) = 1
            End If

            If matai.Checked = True Then
                syo4(39) = 1
            End If

            If maruko.Checked = True Then
                syo4(40) = 1
            End If

            If ruka.Checked = True Then
                syo4(41) = 1
            End If

            If yohane.Checked = True Then
                syo4(42) = 1
            End If

            If sito.Checked = True Then
                syo4(43) = 1
            End If

            If rouma.Checked = True Then
                syo4(44) = 1
            End If

            If korinntodaiiti.Checked = True Then
                syo4(45) = 1
            End If

            If korinntodaini.Checked = True Then
                syo4(46) = 1
            End If

            If garatea.Checked = True Then
                syo4(47) = 1
            End If

            If ehulesosu.Checked = True Then
                syo4(48) = 1
            End If

            If huliripi.Checked = True Then
                syo4(49) = 1
            End If

            If korosai.Checked = True Then
                syo4(50) = 1
            End If

            If tesaronikedaiiti.Checked = True Then
                syo4(51) = 1
            End If

            If tesaronikedaini.Checked = True Then
                syo4(52) = 1
            End If

            If temotedaiiti.Checked = True Then
                syo4(53) = 1
            End If

            If temotedaini.Checked = True Then
                syo4(54) = 1
            End If

            If tetosu.Checked = True Then
                syo4(55) = 1
            End If

            If huliremonn.Checked = True Then
                syo4(56) = 1
            End If

            If heburai.Checked = True Then
                syo4(57) = 1
            End If

            If yakobu.Checked = True Then
                syo4(58) = 1
            End If

            If peterodaiiti.Checked = True Then
                syo4(59) = 1
            End If

            If peterodaini.Checked = True Then
                syo4(60) = 1
            End If

            If yohanedaiiti.Checked = True Then
                syo4(61) = 1
            End If

            If yohanedaini.Checked = True Then
                syo4(62) = 1
            End If

            If yohanedaisann.Checked = True Then
                syo4(63) = 1
            End If

            If yuda.Checked = True Then
                syo4(64) = 1
            End If

            If keiji.Checked = True Then
                syo4(65) = 1
            End If

            ' Same fields as slot 1, held in this slot's own variables.
            l41 = c1.Text

            ' The rounded first count of slot 4, written as record 288.
            l42 = CInt(n1.Value)

            l43 = c2.Text

            l44 = CInt(n2.Value)

            l45 = c3.Text

            l46 = CInt(n3.Value)

            ' Slot 4's date, written as record 293.
            l47 = d2.Value

        ElseIf lode = 5 Then
            ' Cleared first for the same reason as slot 1.
            For count = 0 To 65
                syo5(count) = 0
            Next
            ' Same index order as slot 1, from 0 for 創世記 to 65 for 啓示.
            If souseiki.Checked = True Then
                syo5(0) = 1
            End If

            If syutuejiputoki.Checked = True Then
                syo5(1) = 1
            End If

            If rebiki.Checked = True Then
                syo5(2) = 1
            End If

            If minnsuuki.Checked = True Then
                syo5(3) = 1
            End If

            If sinnmeiki.Checked = True Then
                syo5(4) = 1
            End If

            If yosyuaki.Checked = True Then
                syo5(5) = 1
            End If

            If sabakibitonosyo.Checked = True Then
                syo5(6) = 1
            End If

            If rutuki.Checked = True Then
                syo5(7) = 1
            End If

            If samuerukidaiiti.Checked = True Then
                syo5(8) = 1
            End If

            If samuerukidaini.Checked = True Then
                syo5(9) = 1
            End If

            If retuoukidaiiti.Checked = True Then
                syo5(10) = 1
            End If

            If retuoukidaini.Checked = True Then
                syo5(11) = 1
            End If

            If rekidaidaiiti.Checked = True Then
                syo5(12) = 1
            End If

            If rekidaidaini.Checked = True Then
                syo5(13) = 1
            End If

            If ezuraki.Checked = True Then
                syo5(14) = 1
            End If

            If nehemiyaki.Checked = True Then
                syo5(15) = 1
            End If

            If esuteruki.Checked = True Then
                syo5(16) = 1
            End If

            If yobuki.Checked = True Then
                syo5(17) = 1
            End If

            If sihenn.Checked = True Then
                syo5(18) = 1
            End If

            If sinngenn.Checked = True Then
                syo5(19) = 1
            End If

            If denndounosyo.Checked = True Then
                syo5(20) = 1
            End If

            If soromonnnouta.Checked = True Then
                syo5(21) = 1
            End If

            If izayasyo.Checked = True Then
                syo5(22) = 1
            End If

            If eremiyasyo.Checked = True Then
                syo5(23) = 1
            End If

            If aika.Checked = True Then
                syo5(24) = 1
            End If

            If ezekierusyo.Checked = True Then
                syo5(25) = 1
            End If

            If danierusyo.Checked = True Then
                syo5(26) = 1
            End If

            If hoseasyo.Checked = True Then
                syo5(27) = 1
            End If

            If yoerusyo.Checked = True Then
                syo5(28) = 1
            End If

            If amosusyo.Checked = True Then
                syo5(29) = 1
            End If

            If obadeyasyo.Checked = True Then
                syo5(30) = 1
            End If

            If yonasyo.Checked = True Then
                syo5(31) = 1
            End If

            If mikasyo.Checked = True Then
                syo5(32) = 1
            End If

            If nahomusyo.Checked = True Then
                syo5(33) = 1
            End If

            If habakukusyo.Checked = True Then
                syo5(34) = 1
            End If

            If zepaniyasyo.Checked = True Then
                syo5(35) = 1
            End If

            If hagaisyo.Checked = True Then
                syo5(36) = 1
            End If

            If zekariyasyo.Checked = True Then
                syo5(37) = 1
            End If

            If marakisyo.Checked = True Then
                syo5(38) = 1
            End If

            If matai.Checked = True Then
                syo5(39) = 1
            End If

            If maruko.Checked = True Then
                syo5(40) = 1
            End If

            If ruka.Checked = True Then
                syo5(41) = 1
            End If

            If yohane.Checked = True Then
                syo5(42) = 1
            End If

            If sito.Checked = True Then
                syo5(43) = 1
            End If

            If rouma.Checked = True Then
                syo5(44) = 1
            End If

            If korinntodaiiti.Checked = True Then
                syo5(45) = 1
            End If

            If korinntodaini.Checked = True Then
                syo5(46) = 1
            End If

            If garatea.Checked = True Then
                syo5(47) = 1
            End If

            If ehulesosu.Checked = True Then
                syo5(48) = 1
            End If

            If huliripi.Checked = True Then
                syo5(49) = 1
            End If

            If korosai.Checked = True Then
                syo5(50) = 1
            End If

            If tesaronikedaiiti.Checked = True Then
                syo5(51) = 1
            End If

            If tesaronikedaini.Checked = True Then
                syo5(52) = 1
            End If

            If temotedaiiti.Checked = True Then
                syo5(53) = 1
            End If

            If temotedaini.Checked = True Then
                syo5(54) = 1
            End If

            If tetosu.Checked = True Then
                syo5(55) = 1
            End If

            If huliremonn.Checked = True Then
                syo5(56) = 1
            End If

            If heburai.Checked = True Then
                syo5(57) = 1
            End If

            If yakobu.Checked = True Then
                syo5(58) = 1
            End If

            If peterodaiiti.Checked = True Then
                syo5(59) = 1
            End If

            If peterodaini.Checked = True Then
                syo5(60) = 1
            End If

            If yohanedaiiti.Checked = True Then
                syo5(61) = 1
            End If

            If yohanedaini.Checked = True Then
                syo5(62) = 1
            End If

            If yohanedaisann.Checked = True Then
                syo5(63) = 1
            End If

            If yuda.Checked = True Then
                syo5(64) = 1
            End If

            If keiji.Checked = True Then
                syo5(65) = 1
            End If

            ' Same fields as slot 1, held in this slot's own variables.
            l51 = c1.Text

            ' The rounded first count of slot 5, written as record 361.
            l52 = CInt(n1.Value)

            l53 = c2.Text

            l54 = CInt(n2.Value)

            l55 = c3.Text

            l56 = CInt(n3.Value)

            ' Slot 5's date, written as record 366, the last record in the file.
            l57 = d2.Value

        End If

        ' Layout of data.ini, one WriteLine record per line. It starts with the selected slot
        ' number. Then slots 1 to 5 follow in turn, each as 66 book flags, the three combo texts
        ' each followed by its chapter count, and the target date. That is 1 + 5 × 73 = 366
        ' records in all. Changing this order or count changes the layout that anything reading
        ' data.ini with Input has to follow.
        WriteLine(1, lode)

        ' All five slots are written on every click. Unselected slots are written from whatever
        ' their fields hold right now, so a slot keeps its content only if its fields were filled
        ' before this click.
        For count = 0 To 65
            ' Slot 1's flag for index i is record 2 + i, so 創世記 is record 2 and 啓示 is record 67.
            ' Each flag is written as 0 or 1.
            WriteLine(1, syo1(count))
        Next

        ' Slot 1's combo texts and chapter counts alternate, text first, in the order c1, c2, c3.
        WriteLine(1, l11)
        ' Slot 1's texts and counts take records 68 to 73: l11 is 68, l12 is 69, and so on to l16
        ' at 73. l17 follows as record 74.
        WriteLine(1, l12)
        WriteLine(1, l13)
        WriteLine(1, l14)
        WriteLine(1, l15)
        WriteLine(1, l16)
        ' WriteLine puts a Date between # signs and a String in double quotes, the delimited form
        ' that Input reads back.
        WriteLine(1, l17)

        ' Slot 2 follows, in the same 73-record shape as slot 1.
        For count = 0 To 65
            ' Slot 2's flags are records 75 to 140, since slot k starts at record 2 + 73 × (k −
            ' 1).
            WriteLine(1, syo2(count))
        Next

        ' Slot 2's texts and counts are records 141 to 146, and its date is record 147.
        WriteLine(1, l21)
        WriteLine(1, l22)
        WriteLine(1, l23)
        WriteLine(1, l24)
        WriteLine(1, l25)
        WriteLine(1, l26)
        WriteLine(1, l27)

        ' Slot 3, same shape.
        For count = 0 To 65
            ' Slot 3's flags are records 148 to 213.
            WriteLine(1, syo3(count))
        Next

        ' Slot 3's texts and counts are records 214 to 219, and its date is record 220.
        WriteLine(1, l31)
        WriteLine(1, l32)
        WriteLine(1, l33)
        WriteLine(1, l34)
        WriteLine(1, l35)
        WriteLine(1, l36)
        WriteLine(1, l37)

        ' Slot 4, same shape.
        For count = 0 To 65
            ' Slot 4's flags are records 221 to 286.
            WriteLine(1, syo4(count))
        Next

        ' Slot 4's texts and counts are records 287 to 292, and its date is record 293.
        WriteLine(1, l41)
        WriteLine(1, l42)
        WriteLine(1, l43)
        WriteLine(1, l44)
        WriteLine(1, l45)
        WriteLine(1, l46)
        WriteLine(1, l47)

        ' Slot 5, same shape; its date is the last record in the file.
        For count = 0 To 65
            ' Slot 5's flags are records 294 to 359.
            WriteLine(1, syo5(count))
        Next

        ' Slot 5's texts and counts are records 360 to 365, just before the date that ends the
        ' file.
        WriteLine(1, l51)
        WriteLine(1, l52)
        WriteLine(1, l53)
        WriteLine(1, l54)
        WriteLine(1, l55)
        WriteLine(1, l56)
        WriteLine(1, l57)


        ' Closing flushes the records; until then the file on disk may be incomplete.
        FileClose(1)

    End Sub

End Class
