' Whenever the selection in c3 changes, the handler matches c3's text against a fixed list of
' Bible book names in Japanese and sets n3's Maximum to that book's chapter count, so the upper
' bound follows the chosen book. It keeps no state of its own, and this assignment is the only
' link it makes between the two members.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler runs on SelectedIndexChanged, so it reads c3.Text after the new item is
    ''' selected. Text that matches no entry falls through every branch and leaves n3.Maximum at
    ''' whatever the previously matched book set.
    ''' </summary>
    Private Sub c3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c3.SelectedIndexChanged
        ' Each test compares the whole string for exact equality, and the names are distinct, so
        ' at most one branch applies and the order only changes how many comparisons run. Adding a
        ' book means adding one ElseIf with its name and chapter count.
        If Me.c3.Text = "創世記" Then
            Me.n3.Maximum = 50
        ElseIf Me.c3.Text = "出エジプト記" Then
            Me.n3.Maximum = 40
        ElseIf Me.c3.Text = "レビ記" Then
            Me.n3.Maximum = 27
        ElseIf Me.c3.Text = "民数記" Then
            Me.n3.Maximum = 36
        ElseIf Me.c3.Text = "申命記" Then
            Me.n3.Maximum = 34
        ElseIf Me.c3.Text = "ヨシュア記" Then
            Me.n3.Maximum = 24
        ElseIf Me.c3.Text = "裁き人の書" Then
            Me.n3.Maximum = 21
        ElseIf Me.c3.Text = "ルツ記" Then
            Me.n3.Maximum = 4
        ElseIf Me.c3.Text = "サムエル記第一" Then
            Me.n3.Maximum = 31
        ElseIf Me.c3.Text = "サムエル記第二" Then
            Me.n3.Maximum = 24
        ElseIf Me.c3.Text = "列王記第一" Then
            Me.n3.Maximum = 22
        ElseIf Me.c3.Text = "列王記第二" Then
            Me.n3.Maximum = 25
        ElseIf Me.c3.Text = "歴代誌第一" Then
            Me.n3.Maximum = 29
        ElseIf Me.c3.Text = "歴代誌第二" Then
            Me.n3.Maximum = 36
        ElseIf Me.c3.Text = "エズラ記" Then
            Me.n3.Maximum = 10
        ElseIf Me.c3.Text = "ネヘミヤ記" Then
            Me.n3.Maximum = 13
        ElseIf Me.c3.Text = "エステル記" Then
            Me.n3.Maximum = 10
        ElseIf Me.c3.Text = "ヨブ記" Then
            Me.n3.Maximum = 42
        ElseIf Me.c3.Text = "詩編" Then
            ' Psalms gives the largest bound in the chain, so selecting it lets n3 go up to 150.
            Me.n3.Maximum = 150
        ElseIf Me.c3.Text = "箴言" Then
            Me.n3.Maximum = 31
        ElseIf Me.c3.Text = "伝道の書" Then
            Me.n3.Maximum = 12
        ElseIf Me.c3.Text = "ソロモンの歌" Then
            Me.n3.Maximum = 8
        ElseIf Me.c3.Text = "イザヤ書" Then
            Me.n3.Maximum = 66
        ElseIf Me.c3.Text = "エレミヤ書" Then
            Me.n3.Maximum = 52
        ElseIf Me.c3.Text = "哀歌" Then
            Me.n3.Maximum = 5
        ElseIf Me.c3.Text = "エゼキエル書" Then
            Me.n3.Maximum = 48
        ElseIf Me.c3.Text = "ダニエル書" Then
            Me.n3.Maximum = 12
        ElseIf Me.c3.Text = "ホセア書" Then
            Me.n3.Maximum = 14
        ElseIf Me.c3.Text = "ヨエル書" Then
            Me.n3.Maximum = 3
        ElseIf Me.c3.Text = "アモス書" Then
            Me.n3.Maximum = 9
        ElseIf Me.c3.Text = "オバデヤ書" Then
            ' This single-chapter book, like the four later entries that are also set to 1, leaves
            ' chapter 1 as the highest value n3 allows.
            Me.n3.Maximum = 1
        ElseIf Me.c3.Text = "ヨナ書" Then
            Me.n3.Maximum = 4
        ElseIf Me.c3.Text = "ミカ書" Then
            Me.n3.Maximum = 7
        ElseIf Me.c3.Text = "ナホム書" Then
            Me.n3.Maximum = 3
        ElseIf Me.c3.Text = "ハバクク書" Then
            Me.n3.Maximum = 3
        ElseIf Me.c3.Text = "ゼパニヤ書" Then
            Me.n3.Maximum = 3
        ElseIf Me.c3.Text = "ハガイ書" Then
            Me.n3.Maximum = 2
        ElseIf Me.c3.Text = "ゼカリヤ書" Then
            Me.n3.Maximum = 14
        ElseIf Me.c3.Text = "マラキ書" Then
            Me.n3.Maximum = 4
        ElseIf Me.c3.Text = "マタイ" Then
            Me.n3.Maximum = 28
        ElseIf Me.c3.Text = "マルコ" Then
            Me.n3.Maximum = 16
        ElseIf Me.c3.Text = "ルカ" Then
            Me.n3.Maximum = 24
        ElseIf Me.c3.Text = "ヨハネ" Then
            Me.n3.Maximum = 21
        ElseIf Me.c3.Text = "使徒" Then
            Me.n3.Maximum = 28
        ElseIf Me.c3.Text = "ローマ" Then
            Me.n3.Maximum = 16
        ElseIf Me.c3.Text = "コリント第一" Then
            Me.n3.Maximum = 16
        ElseIf Me.c3.Text = "コリント第二" Then
            Me.n3.Maximum = 13
        ElseIf Me.c3.Text = "ガラテア" Then
            Me.n3.Maximum = 6
        ElseIf Me.c3.Text = "エフェソス" Then
            Me.n3.Maximum = 6
        ElseIf Me.c3.Text = "フィリピ" Then
            Me.n3.Maximum = 4
        ElseIf Me.c3.Text = "コロサイ" Then
            Me.n3.Maximum = 4
        ElseIf Me.c3.Text = "テサロニケ第一" Then
            Me.n3.Maximum = 5
        ElseIf Me.c3.Text = "テサロニケ第二" Then
            Me.n3.Maximum = 3
        ElseIf Me.c3.Text = "テモテ第一" Then
            Me.n3.Maximum = 6
        ElseIf Me.c3.Text = "テモテ第二" Then
            Me.n3.Maximum = 4
        ElseIf Me.c3.Text = "テトス" Then
            Me.n3.Maximum = 3
        ElseIf Me.c3.Text = "フィレモン" Then
            Me.n3.Maximum = 1
        ElseIf Me.c3.Text = "ヘブライ" Then
            Me.n3.Maximum = 13
        ElseIf Me.c3.Text = "ヤコブ" Then
            Me.n3.Maximum = 5
        ElseIf Me.c3.Text = "ペテロ第一" Then
            Me.n3.Maximum = 5
        ElseIf Me.c3.Text = "ペテロ第二" Then
            Me.n3.Maximum = 3
        ElseIf Me.c3.Text = "ヨハネ第一" Then
            Me.n3.Maximum = 5
        ElseIf Me.c3.Text = "ヨハネ第二" Then
            Me.n3.Maximum = 1
        ElseIf Me.c3.Text = "ヨハネ第三" Then
            Me.n3.Maximum = 1
        ElseIf Me.c3.Text = "ユダ" Then
            Me.n3.Maximum = 1
        ElseIf Me.c3.Text = "啓示" Then
            Me.n3.Maximum = 22
        ElseIf Me.c3.Text = "なし" Then
            Me.n3.Maximum = 0
        End If
    End Sub
End Class
