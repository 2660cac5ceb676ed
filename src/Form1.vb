' Partial form class that declares per-form state and the Windows Forms controls the form uses.
' The state is five 66-element integer arrays, thirty-five scalar fields and a page counter. The
' controls are numeric up-down inputs, a menu strip with five data items, status-strip labels, a
' progress bar, labels and a rich text box. Dispose releases the designer's component container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "フィールド宣言"
    Dim lode As Integer
    ''' <summary>
    ''' VB array bounds are inclusive, so each syo array declared with 65 holds indices 0 through 65
    ''' (66 elements).
    ''' </summary>
    Dim syo1(65) As Integer
    Dim syo2(65) As Integer
    Dim syo3(65) As Integer
    Dim syo4(65) As Integer
    Dim syo5(65) As Integer
    ''' <summary>
    ''' Field names pair a digit 1–5 with a position 1–7, giving each digit seven fields: positions
    ''' 2, 4 and 6 are Integer, positions 1, 3 and 5 are String (next line), and position 7 is Date.
    ''' </summary>
    Dim l12, l14, l16, l22, l24, l26, l32, l34, l36, l42, l44, l46, l52, l54, l56 As Integer
    Dim l11, l13, l15, l21, l23, l25, l31, l33, l35, l41, l43, l45, l51, l53, l55 As String
    Dim l17, l27, l37, l47, l57 As Date
    Dim page As Integer = 0
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing is True; AndAlso skips the call when no
            ' container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form's Dispose still runs if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents n1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents n2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents n3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ロードToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents data1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents data2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents data3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents data4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents data5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lniti As System.Windows.Forms.Label
    Friend WithEvents Lsyou As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tpro As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents traberu1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Lpage As System.Windows.Forms.Label
    Friend WithEvents Rpage As System.Windows.Forms.RichTextBox

End Class
