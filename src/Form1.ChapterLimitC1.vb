' Keeps a chapter bound in step with the chosen book. Each time c1's selected index changes, the
' handler compares c1.Text with a fixed list of Japanese Bible book names and writes that book's
' chapter count into n1.Maximum. This partial class holds only that handler, so the bound changes
' only when the event fires.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler reads c1.Text at the moment the event fires. Text that matches no entry leaves
    ''' n1.Maximum at its previous value, because the chain has no Else branch.
    ''' </summary>
    Private Sub c1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c1.SelectedIndexChanged
        '章の上限
        If c1.Text = "創世記" Then
            n1.Maximum = 50
        ElseIf c1.Text = "出エジプト記" Then
            n1.Maximum = 40
        ElseIf c1.Text = "レビ記" Then
            n1.Maximum = 27
        ElseIf c1.Text = "民数記" Then
            n1.Maximum = 36
        ElseIf c1.Text = "申命記" Then
            n1.Maximum = 34
        ElseIf c1.Text = "ヨシュア記" Then
            n1.Maximum = 24
        ElseIf c1.Text = "裁き人の書" Then
            n1.Maximum = 21
        ElseIf c1.Text = "ルツ記" Then
            n1.Maximum = 4
        ElseIf c1.Text = "サムエル記第一" Then
            n1.Maximum = 31
        ElseIf c1.Text = "サムエル記第二" Then
            n1.Maximum = 24
        ElseIf c1.Text = "列王記第一" Then
            n1.Maximum = 22
        ElseIf c1.Text = "列王記第二" Then
            n1.Maximum = 25
        ElseIf c1.Text = "歴代誌第一" Then
            n1.Maximum = 29
        ElseIf c1.Text = "歴代誌第二" Then
            n1.Maximum = 36
        ElseIf c1.Text = "エズラ記" Then
            n1.Maximum = 10
        ElseIf c1.Text = "ネヘミヤ記" Then
            n1.Maximum = 13
        ElseIf c1.Text = "エステル記" Then
            n1.Maximum = 10
        ElseIf c1.Text = "ヨブ記" Then
            n1.Maximum = 42
        ElseIf c1.Text = "詩編" Then
            n1.Maximum = 150
        ElseIf c1.Text = "箴言" Then
            n1.Maximum = 31
        ElseIf c1.Text = "伝道の書" Then
            n1.Maximum = 12
        ElseIf c1.Text = "ソロモンの歌" Then
            n1.Maximum = 8
        ElseIf c1.Text = "イザヤ書" Then
            n1.Maximum = 66
        ElseIf c1.Text = "エレミヤ書" Then
            n1.Maximum = 52
        ElseIf c1.Text = "哀歌" Then
            n1.Maximum = 5
        ElseIf c1.Text = "エゼキエル書" Then
            n1.Maximum = 48
        ElseIf c1.Text = "ダニエル書" Then
            n1.Maximum = 12
        ElseIf c1.Text = "ホセア書" Then
            n1.Maximum = 14
        ElseIf c1.Text = "ヨエル書" Then
            n1.Maximum = 3
        ElseIf c1.Text = "アモス書" Then
            n1.Maximum = 9
        ElseIf c1.Text = "オバデヤ書" Then
            n1.Maximum = 1
        ElseIf c1.Text = "ヨナ書" Then
            n1.Maximum = 4
        ElseIf c1.Text = "ミカ書" Then
            n1.Maximum = 7
        ElseIf c1.Text = "ナホム書" Then
            n1.Maximum = 3
        ElseIf c1.Text = "ハバクク書" Then
            n1.Maximum = 3
        ElseIf c1.Text = "ゼパニヤ書" Then
            n1.Maximum = 3
        ElseIf c1.Text = "ハガイ書" Then
            n1.Maximum = 2
        ElseIf c1.Text = "ゼカリヤ書" Then
            n1.Maximum = 14
        ElseIf c1.Text = "マラキ書" Then
            n1.Maximum = 4
        ElseIf c1.Text = "マタイ" Then
            n1.Maximum = 28
        ElseIf c1.Text = "マルコ" Then
            n1.Maximum = 16
        ElseIf c1.Text = "ルカ" Then
            n1.Maximum = 24
        ElseIf c1.Text = "ヨハネ" Then
            n1.Maximum = 21
        ElseIf c1.Text = "使徒" Then
            n1.Maximum = 28
        ElseIf c1.Text = "ローマ" Then
            n1.Maximum = 16
        ElseIf c1.Text = "コリント第一" Then
            n1.Maximum = 16
        ElseIf c1.Text = "コリント第二" Then
            n1.Maximum = 13
        ElseIf c1.Text = "ガラテア" Then
            n1.Maximum = 6
        ElseIf c1.Text = "エフェソス" Then
            n1.Maximum = 6
        ElseIf c1.Text = "フィリピ" Then
            n1.Maximum = 4
        ElseIf c1.Text = "コロサイ" Then
            n1.Maximum = 4
        ElseIf c1.Text = "テサロニケ第一" Then
            n1.Maximum = 5
        ElseIf c1.Text = "テサロニケ第二" Then
            n1.Maximum = 3
        ElseIf c1.Text = "テモテ第一" Then
            n1.Maximum = 6
        ElseIf c1.Text = "テモテ第二" Then
            n1.Maximum = 4
        ElseIf c1.Text = "テトス" Then
            n1.Maximum = 3
        ElseIf c1.Text = "フィレモン" Then
            n1.Maximum = 1
        ElseIf c1.Text = "ヘブライ" Then
            n1.Maximum = 13
        ElseIf c1.Text = "ヤコブ" Then
            n1.Maximum = 5
        ElseIf c1.Text = "ペテロ第一" Then
            n1.Maximum = 5
        ElseIf c1.Text = "ペテロ第二" Then
            n1.Maximum = 3
        ElseIf c1.Text = "ヨハネ第一" Then
            n1.Maximum = 5
        ElseIf c1.Text = "ヨハネ第二" Then
            n1.Maximum = 1
        ElseIf c1.Text = "ヨハネ第三" Then
            n1.Maximum = 1
        ElseIf c1.Text = "ユダ" Then
            n1.Maximum = 1
        ElseIf c1.Text = "啓示" Then
            n1.Maximum = 22
        ElseIf c1.Text = "なし" Then
            n1.Maximum = 0
        End If
    End Sub
End Class
