Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports NUnit.Framework

''' <summary>
''' Drives the real Form1 as a user would. Each test runs in its own empty folder, since Form1
''' reads and writes data.ini in the current folder.
''' </summary>
<TestFixture()> _
Public Class Form1Tests

    ''' <summary>
    ''' A fresh temporary folder for each test, made in SetUp and deleted with its contents in
    ''' TearDown.
    ''' </summary>
    Private folder As String
    ''' <summary>
    ''' Holds every form that Start opens, so TearDown can dispose them before the folder is
    ''' deleted.
    ''' </summary>
    Private ReadOnly forms As New List(Of Form1)

    <SetUp()> _
    Public Sub SetUp()
        ' With the invariant culture, the decimals asserted below (such as "272.2") use a period
        ' whatever the machine's regional settings.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        ' The "N" format gives the GUID as 32 hex digits without hyphens, so each test gets a
        ' folder name of its own.
        folder = Path.Combine(Path.GetTempPath(), "caldanor-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' Form1 then reads and writes data.ini inside this test's folder.
        ChDir(folder)
    End Sub

    <TearDown()> _
    Public Sub TearDown()
        For Each f As Form1 In forms
            f.Dispose()
        Next
        forms.Clear()
        ' The process leaves the folder first, because Windows will not delete a process's current
        ' directory.
        ChDir(Path.GetTempPath())
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' The form is recorded before Show, so TearDown disposes it even if showing it throws; Show
    ''' raises the form's Load event, which reads or creates data.ini.
    ''' </summary>
    Private Function Start() As Form1
        Dim f As New Form1()
        forms.Add(f)
        f.Show()
        Return f
    End Function

    Private Shared Sub Choose(ByVal combo As ComboBox, ByVal book As String)
        ' A name not in the list gives IndexOf -1, which clears the selection instead of throwing.
        combo.SelectedIndex = combo.Items.IndexOf(book)
    End Sub

    Private Function DataLines() As String()
        Return File.ReadAllLines(Path.Combine(folder, "data.ini"))
    End Function

    <Test()> _
    Public Sub StartInEmptyFolderShowsDefaultsAndCreatesDataIni()
        Dim f As Form1 = Start()

        Assert.AreEqual("なし", f.c1.Text)
        Assert.AreEqual("なし", f.c3.Text)
        Assert.AreEqual(0D, f.n1.Value)
        Assert.IsFalse(f.souseiki.Checked)
        Assert.IsTrue(f.data1.Checked)
        Assert.IsTrue(File.Exists(Path.Combine(folder, "data.ini")))
    End Sub

    <Test()> _
    Public Sub StartWithSavedDataIniShowsTheSlotItNames()
        ' 1 + 5 × 73 records: the selected slot, then per slot 66 ticks and seven values.
        Dim lines As New List(Of String)
        lines.Add("3")
        For slot As Integer = 1 To 5
            For book As Integer = 0 To 65
                ' Only slot 3 ticks anything: its first and last records, which the asserts below
                ' expect to be souseiki and keiji.
                lines.Add(If(slot = 3 AndAlso (book = 0 OrElse book = 65), "1", "0"))
            Next
            If slot = 3 Then
                lines.AddRange(New String() {"""ルカ""", "3", """なし""", "0", """啓示""", "2", "#2027-03-01#"})
            Else
                ' The other slots carry a different date, so the d2 assert can only pass if slot 3
                ' was the one loaded.
                lines.AddRange(New String() {"""なし""", "0", """なし""", "0", """なし""", "0", "#2026-12-15#"})
            End If
        Next
        File.WriteAllLines(Path.Combine(folder, "data.ini"), lines.ToArray())

        Dim f As Form1 = Start()

        Assert.IsTrue(f.souseiki.Checked)
        Assert.IsTrue(f.keiji.Checked)
        Assert.IsFalse(f.syutuejiputoki.Checked)
        Assert.AreEqual("ルカ", f.c1.Text)
        Assert.AreEqual(3D, f.n1.Value)
        Assert.AreEqual("啓示", f.c3.Text)
        Assert.AreEqual(2D, f.n3.Value)
        ' Only the date part is compared, because the picker may also hold a time.
        Assert.AreEqual(New Date(2027, 3, 1), f.d2.Value.Date)
        Assert.IsTrue(f.data3.Checked)
        Assert.IsFalse(f.data1.Checked)
    End Sub

    <Test()> _
    Public Sub ChoosingABookSetsItsChapterLimit()
        Dim f As Form1 = Start()

        Choose(f.c1, "創世記")
        Choose(f.c2, "オバデヤ書")
        Choose(f.c3, "詩編")
        Assert.AreEqual(50D, f.n1.Maximum)
        Assert.AreEqual(1D, f.n2.Maximum)
        Assert.AreEqual(150D, f.n3.Maximum)

        Choose(f.c3, "なし")
        ' "なし" means no book, so no chapter can be entered.
        Assert.AreEqual(0D, f.n3.Maximum)
    End Sub

    <Test()> _
    Public Sub NehemiahLimitsEachSelectorToThirteenChapters()
        Dim f As Form1 = Start()

        For Each pair As KeyValuePair(Of ComboBox, NumericUpDown) In New Dictionary(Of ComboBox, NumericUpDown) From {{f.c1, f.n1}, {f.c2, f.n2}, {f.c3, f.n3}}
            ' 詩編 is chosen first, so the switch to ネヘミヤ記 is a real change and 13 cannot be left
            ' over from the start-up state.
            Choose(pair.Key, "詩編")
            Choose(pair.Key, "ネヘミヤ記")
            ' The selector's name in the message shows which pair failed.
            Assert.AreEqual(13D, pair.Value.Maximum, pair.Key.Name)
        Next
    End Sub

    <Test()> _
    Public Sub CalculateShowsWhatRemainsAndSavesTheSlot()
        Dim f As Form1 = Start()
        f.souseiki.Checked = True
        f.syutuejiputoki.Checked = True
        Choose(f.c1, "民数記")
        f.n1.Value = 10
        f.d1.Value = New Date(2026, 12, 15)
        f.d2.Value = New Date(2026, 12, 18)

        f.Button2.PerformClick()

        ' 50 + 40 + 10 chapters read; 90 + 71 pages and 10 × 71 / 36 = 19.7 pages of 民数記.
        Assert.AreEqual("4日", f.Lniti.Text)
        ' Over the 4 days from 12-15 to 12-18, both dates counted, 1089 chapters is 272.25 a day
        ' and 1731 pages is 432.75 a day; these are shown as 272.2 and 432.8.
        Assert.AreEqual("1089章", f.Lsyou.Text)
        Assert.AreEqual("約1731ページ", f.Lpage.Text)
        Assert.AreEqual("一日272.2章読むと目標の日までに通読することができます", f.Rkekka.Text)
        Assert.AreEqual("一日約432.8ページ読むと目標の日までに通読することができます", f.Rpage.Text)
        Assert.AreEqual("9%", f.traberu1.Text)
        ' 181 is the 90 + 71 + 19.7 = 180.7 pages already read, rounded.
        Assert.AreEqual(181, f.tpro.Value)

        Dim lines As String() = DataLines()
        ' 366 records is 1 + 5 × 73, the same layout as the file written in the start-up test.
        Assert.AreEqual(366, lines.Length)
        Assert.AreEqual("1", lines(0))
        ' Records 1 to 3 are slot 1's first three ticks: souseiki, syutuejiputoki, then an
        ' unticked book.
        Assert.AreEqual(New String() {"1", "1", "0"}, New String() {lines(1), lines(2), lines(3)})
        ' Record 67 is the first value after slot 1's 66 ticks: c1's book in quotes, then its
        ' chapter.
        Assert.AreEqual("""民数記""", lines(67))
        Assert.AreEqual("10", lines(68))
        ' Record 73 is slot 1's seventh value, the target date; only its start is checked because
        ' a time may follow.
        StringAssert.StartsWith("#2026-12-18", lines(73))

        ' Every book read fills the bar and shows 100%.
        For Each b As CheckBox In f.GroupBox1.Controls.OfType(Of CheckBox)()
            b.Checked = True
        Next
        f.Button2.PerformClick()
        Assert.AreEqual("100%", f.traberu1.Text)
        Assert.AreEqual(f.tpro.Maximum, f.tpro.Value)
    End Sub

    <Test()> _
    Public Sub CalculateCountsEachBooksPagesOnceAndBothEndDates()
        Dim f As Form1 = Start()
        f.d1.Value = New Date(2026, 12, 15)
        f.d2.Value = New Date(2026, 12, 15)

        ' A ticked book that is also in progress adds its 90 pages only.
        f.souseiki.Checked = True
        Choose(f.c1, "創世記")
        f.n1.Value = 10
        f.Button2.PerformClick()
        Assert.AreEqual("約1822ページ", f.Lpage.Text)
        ' The same day as start and target counts as one day.
        Assert.AreEqual("1日", f.Lniti.Text)

        ' The same book in two selectors adds the pages of the first one only.
        f.souseiki.Checked = False
        Choose(f.c2, "創世記")
        f.n2.Value = 20
        f.Button2.PerformClick()
        ' 1894 is 1822 + 90 − 18: the untick restores Genesis's 90 pages, and c1's 10 of its 50
        ' chapters then count 18 of them. c2's 20 chapters add nothing.
        Assert.AreEqual("約1894ページ", f.Lpage.Text)

        ' Days count by date, whatever the time of day each picker holds.
        f.d1.Value = New Date(2026, 12, 15, 20, 0, 0)
        ' From 20:00 on the 15th to 09:00 on the 18th still spans four dates.
        f.d2.Value = New Date(2026, 12, 18, 9, 0, 0)
        f.Button2.PerformClick()
        Assert.AreEqual("4日", f.Lniti.Text)

        ' A target the day before the current date leaves no day, and says so.
        f.d2.Value = New Date(2026, 12, 14)
        f.Button2.PerformClick()
        Assert.AreEqual("目標の日を現在の日付以降にしてください", f.Rkekka.Text)
    End Sub

    <Test()> _
    Public Sub LoadMenuShowsTheChosenSlotAndTicksOnlyIt()
        Dim f As Form1 = Start()
        f.rouma.Checked = True
        Choose(f.c2, "ヨブ記")
        f.n2.Value = 7
        f.Button2.PerformClick()

        ' Slot 2 was never saved, so loading it shows the defaults.
        f.data2.PerformClick()
        Assert.IsFalse(f.rouma.Checked)
        Assert.AreEqual("なし", f.c2.Text)
        Assert.AreEqual(0D, f.n2.Value)
        Assert.AreEqual(New Boolean() {False, True, False, False, False}, _
            New Boolean() {f.data1.Checked, f.data2.Checked, f.data3.Checked, f.data4.Checked, f.data5.Checked})

        f.data1.PerformClick()
        Assert.IsTrue(f.rouma.Checked)
        Assert.AreEqual("ヨブ記", f.c2.Text)
        Assert.AreEqual(7D, f.n2.Value)
        Assert.IsTrue(f.data1.Checked)
        Assert.IsFalse(f.data2.Checked)
    End Sub

    <Test()> _
    Public Sub RestartRestoresEverySlotAndTheNextSaveKeepsThem()
        Dim f As Form1 = Start()
        f.huliripi.Checked = True
        Choose(f.c1, "ネヘミヤ記")
        f.n1.Value = 5
        f.d2.Value = New Date(2027, 1, 31)
        f.Button2.PerformClick()
        ' Switching to slot 2 first makes the next calculation save Jude into slot 2 and leave
        ' slot 1 as saved.
        f.data2.PerformClick()
        Choose(f.c3, "ユダ")
        f.n3.Value = 1
        f.Button2.PerformClick()
        f.Close()
        Dim saved As String() = DataLines()

        Dim g As Form1 = Start()
        ' The restart opens the slot that was selected last, slot 2.
        Assert.IsTrue(g.data2.Checked)
        Assert.AreEqual("ユダ", g.c3.Text)
        g.Button2.PerformClick()
        ' An unchanged calculation rewrites data.ini byte for byte, so slot 1 survives a save made
        ' from another slot.
        Assert.AreEqual(saved, DataLines())

        g.data1.PerformClick()
        Assert.IsTrue(g.huliripi.Checked)
        Assert.AreEqual("ネヘミヤ記", g.c1.Text)
        Assert.AreEqual(5D, g.n1.Value)
        Assert.AreEqual(New Date(2027, 1, 31), g.d2.Value.Date)
    End Sub

End Class
