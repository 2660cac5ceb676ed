Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "最大数設定"
    ''' <summary>
    ''' Only Maximum is set here. When the new limit is below the current chapter, NumericUpDown
    ''' lowers Value to match: chapter 40 of "出エジプト記" becomes 27 after switching to "レビ記". Text that
    ''' matches no branch leaves the previous limit in place.
    ''' </summary>
    Private Sub c2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles c2.SelectedIndexChanged
        ' The comparison is an exact string match, so each literal must equal the list item's text
        ' character for character, including full-width and half-width forms.
        If c2.Text = "創世記" Then '最大数設定
            ' Each branch sets only n2.Maximum. n1 and n3 get the same numbers from the c1 and c3
            ' handlers, so each book's limit is written three times, once per handler.
            n2.Maximum = 50
        ElseIf c2.Text = "出エジプト記" Then
            n2.Maximum = 40
        ElseIf c2.Text = "レビ記" Then
            n2.Maximum = 27
        ElseIf c2.Text = "民数記" Then
            n2.Maximum = 36
        ElseIf c2.Text = "申命記" Then
            n2.Maximum = 34
        ElseIf c2.Text = "ヨシュア記" Then
            n2.Maximum = 24
        ElseIf c2.Text = "裁き人の書" Then
            n2.Maximum = 21
        ElseIf c2.Text = "ルツ記" Then
            n2.Maximum = 4
        ElseIf c2.Text = "サムエル記第一" Then
            n2.Maximum = 31
        ElseIf c2.Text = "サムエル記第二" Then
            n2.Maximum = 24
        ElseIf c2.Text = "列王記第一" Then
            n2.Maximum = 22
        ElseIf c2.Text = "列王記第二" Then
            n2.Maximum = 25
        ElseIf c2.Text = "歴代誌第一" Then
            n2.Maximum = 29
        ElseIf c2.Text = "歴代誌第二" Then
            n2.Maximum = 36
        ElseIf c2.Text = "エズラ記" Then
            n2.Maximum = 10
        ElseIf c2.Text = "ネヘミヤ記" Then
            n2.Maximum = 13
        ElseIf c2.Text = "エステル記" Then
            n2.Maximum = 10
        ElseIf c2.Text = "ヨブ記" Then
            n2.Maximum = 42
        ElseIf c2.Text = "詩編" Then
            ' 150 is the largest value any branch assigns, so it bounds every chapter n2 can hold
            ' while a book is selected.
            n2.Maximum = 150
        ElseIf c2.Text = "箴言" Then
            n2.Maximum = 31
        ElseIf c2.Text = "伝道の書" Then
            n2.Maximum = 12
        ElseIf c2.Text = "ソロモンの歌" Then
            n2.Maximum = 8
        ElseIf c2.Text = "イザヤ書" Then
            n2.Maximum = 66
        ElseIf c2.Text = "エレミヤ書" Then
            n2.Maximum = 52
        ElseIf c2.Text = "哀歌" Then
            n2.Maximum = 5
        ElseIf c2.Text = "エゼキエル書" Then
            n2.Maximum = 48
        ElseIf c2.Text = "ダニエル書" Then
            n2.Maximum = 12
        ElseIf c2.Text = "ホセア書" Then
            n2.Maximum = 14
        ElseIf c2.Text = "ヨエル書" Then
            n2.Maximum = 3
        ElseIf c2.Text = "アモス書" Then
            n2.Maximum = 9
        ElseIf c2.Text = "オバデヤ書" Then
            ' With a limit of 1, the selector cannot go above chapter 1.
            n2.Maximum = 1
        ElseIf c2.Text = "ヨナ書" Then
            n2.Maximum = 4
        ElseIf c2.Text = "ミカ書" Then
            n2.Maximum = 7
        ElseIf c2.Text = "ナホム書" Then
            n2.Maximum = 3
        ElseIf c2.Text = "ハバクク書" Then
            n2.Maximum = 3
        ElseIf c2.Text = "ゼパニヤ書" Then
            n2.Maximum = 3
        ElseIf c2.Text = "ハガイ書" Then
            ' Lowering Maximum to 2 also lowers Value. Coming from chapter 5 of 哀歌, n2 ends at 2.
            n2.Maximum = 2
        ElseIf c2.Text = "ゼカリヤ書" Then
            n2.Maximum = 14
        ElseIf c2.Text = "マラキ書" Then
            n2.Maximum = 4

        ElseIf c2.Text = "マタイ" Then
            ' Each test is a plain equality, so the books can stand in any order in this chain.
            ' Only the literal text decides the match, not its position or the blank line above.
            n2.Maximum = 28
        ElseIf c2.Text = "マルコ" Then
            n2.Maximum = 16
        ElseIf c2.Text = "ルカ" Then
            n2.Maximum = 24
        ElseIf c2.Text = "ヨハネ" Then
            ' Only the full text is compared, so this branch catches ヨハネ alone. ヨハネ第一, ヨハネ第二 and
            ' ヨハネ第三 still reach their own branches further down.
            n2.Maximum = 21
        ElseIf c2.Text = "使徒" Then
            n2.Maximum = 28
        ElseIf c2.Text = "ローマ" Then
            n2.Maximum = 16
        ElseIf c2.Text = "コリント第一" Then
            n2.Maximum = 16
        ElseIf c2.Text = "コリント第二" Then
            n2.Maximum = 13
        ElseIf c2.Text = "ガラテア" Then
            n2.Maximum = 6
        ElseIf c2.Text = "エフェソス" Then
            n2.Maximum = 6
        ElseIf c2.Text = "フィリピ" Then
            n2.Maximum = 4
        ElseIf c2.Text = "コロサイ" Then
            n2.Maximum = 4
        ElseIf c2.Text = "テサロニケ第一" Then
            n2.Maximum = 5
        ElseIf c2.Text = "テサロニケ第二" Then
            n2.Maximum = 3
        ElseIf c2.Text = "テモテ第一" Then
            n2.Maximum = 6
        ElseIf c2.Text = "テモテ第二" Then
            n2.Maximum = 4
        ElseIf c2.Text = "テトス" Then
            n2.Maximum = 3
        ElseIf c2.Text = "フィレモン" Then
            ' フィレモン, ヨハネ第二, ヨハネ第三 and ユダ share オバデヤ書's limit of 1.
            n2.Maximum = 1
        ElseIf c2.Text = "ヘブライ" Then
            n2.Maximum = 13
        ElseIf c2.Text = "ヤコブ" Then
            n2.Maximum = 5
        ElseIf c2.Text = "ペテロ第一" Then
            n2.Maximum = 5
        ElseIf c2.Text = "ペテロ第二" Then
            n2.Maximum = 3
        ElseIf c2.Text = "ヨハネ第一" Then
            n2.Maximum = 5
        ElseIf c2.Text = "ヨハネ第二" Then
            n2.Maximum = 1
        ElseIf c2.Text = "ヨハネ第三" Then
            n2.Maximum = 1
        ElseIf c2.Text = "ユダ" Then
            n2.Maximum = 1
        ElseIf c2.Text = "啓示" Then
            n2.Maximum = 22
        ElseIf c2.Text = "なし" Then
            ' Setting Maximum to 0 also lowers Minimum to 0 when Minimum was higher, and Value
            ' drops with it, so n2 shows 0 while なし is chosen. Later branches raise only Maximum,
            ' so that lowered Minimum stays.
            n2.Maximum = 0
        End If
    End Sub
#End Region

End Class
