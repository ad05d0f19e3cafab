''' <summary>
''' A color picker form: three sliders and their numeric inputs set an RGB value, shown as a panel
''' color and a hex code. A table of named colors is loaded once at startup into the shared array
''' sCol. Two searches scan every entry of that array: dispKinji lists colors close to the current
''' RGB, and colorSearch lists colors whose names contain a query. Dragging a slider only repaints
''' through dispColor. The close-color search runs on mouse release, on a tolerance change, or when
''' a value is entered by mouse. Resize handlers keep the grids fitted through setDgv.
''' </summary>
Public Class Form1
    '固定値
    Const iNum As Integer = 11370
    'データ用構造体
    Private Structure structureCol
        Public colName As String
        Public colKana As String
        ''' <summary>
        ''' colR, colG and colB hold 0 to 255 values parsed from hexadecimal text.
        ''' </summary>
        Public colR As Integer
        Public colG As Integer
        Public colB As Integer
    End Structure
    'データ格納配列
    Dim sCol(iNum) As structureCol
    '近似色許容誤差
    Dim dKyoyou As Double

    '立ち上がり初期化
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sLines() As String
        Dim sSplit() As String
        '色名データを読み込み
        sLines = My.Resources.c_name.Split(vbCr)
        ' Runs from 0 to iNum inclusive, so 11371 entries, matching the array's upper bound; the
        ' resource must supply at least that many lines or indexing fails.
        For ix As Integer = 0 To iNum
            sSplit = sLines(ix).Split(vbTab)
            sCol(ix).colKana = sSplit(0)
            sCol(ix).colName = sSplit(1)
            ' Base 16 parsing turns, for example, "ff" into 255.
            sCol(ix).colR = Convert.ToInt32(sSplit(2), 16)
            sCol(ix).colG = Convert.ToInt32(sSplit(3), 16)
            sCol(ix).colB = Convert.ToInt32(sSplit(4), 16)
        Next
        '近似色誤差初期化
        dKyoyou = 2.0
        ' Tolerance is kept in percent and the bar in tenths, so 2.0 becomes bar value 20.
        barGosa.Value = dKyoyou * 10
        '色名検索結果クリア
        labelResult.Text = ""
        'DataGridViewheddar設定
        dgvCol.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvName.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        'DataGridViewサイズ調整
        setDgv()
        '近似色検索初期検索
        dispKinji()
    End Sub

    '掴んでドラッグ
    Private Sub Red_Scroll(sender As Object, e As EventArgs) Handles Red.Scroll
        '赤を表示
        Rval.Value = Red.Value
        '結果を反映
        dispColor()
    End Sub
    '掴んでドラッグ
    Private Sub Green_Scroll(sender As Object, e As EventArgs) Handles Green.Scroll
        '緑を表示
        Gval.Value = Green.Value
        '結果を反映
        dispColor()
    End Sub
    '掴んでドラッグ
    Private Sub Blue_Scroll(sender As Object, e As EventArgs) Handles Blue.Scroll
        '青を表示
        Bval.Value = Blue.Value
        '結果を反映
        dispColor()
    End Sub
    '掴んでドラッグ終了
    Private Sub Red_MouseUp(sender As Object, e As MouseEventArgs) Handles Red.MouseUp
        '近似色検索
        dispKinji()
    End Sub
    '掴んでドラッグ終了
    Private Sub Green_MouseUp(sender As Object, e As MouseEventArgs) Handles Green.MouseUp
        '近似色検索
        dispKinji()
    End Sub
    '掴んでドラッグ終了
    Private Sub Blue_MouseUp(sender As Object, e As MouseEventArgs) Handles Blue.MouseUp
        '近似色検索
        dispKinji()
    End Sub
    '赤の値を数値入力
    Private Sub Rval_ValueChanged(sender As Object, e As EventArgs) Handles Rval.ValueChanged
        '入力値を反映
        Red.Value = Rval.Value
        '結果を反映
        dispColor()
    End Sub
    '緑の値を数値入力
    Private Sub Gval_ValueChanged(sender As Object, e As EventArgs) Handles Gval.ValueChanged
        '入力値を反映
        Green.Value = Gval.Value
        '結果を反映
        dispColor()
    End Sub
    '青の値を数値入力
    Private Sub Bval_ValueChanged(sender As Object, e As EventArgs) Handles Bval.ValueChanged
        '入力値を反映
        Blue.Value = Bval.Value
        '結果を反映
        dispColor()
    End Sub
    '数値入力確定（MouseUp)
    Private Sub Rval_MouseUp(sender As Object, e As MouseEventArgs) Handles Rval.MouseUp
        '入力値を反映
        Red.Value = Rval.Value
        '結果を反映
        dispColor()
        '近似色検索
        dispKinji()
    End Sub
    '数値入力確定（MouseUp)
    Private Sub Gval_MouseUp(sender As Object, e As MouseEventArgs) Handles Gval.MouseUp
        '入力値を反映
        Green.Value = Gval.Value
        '結果を反映
        dispColor()
        '近似色検索
        dispKinji()
    End Sub
    '数値入力確定（MouseUp)
    Private Sub Bval_MouseUp(sender As Object, e As MouseEventArgs) Handles Bval.MouseUp
        '入力値を反映
        Blue.Value = Bval.Value
        '結果を反映
        dispColor()
        '近似色検索
        dispKinji()
    End Sub
    '誤差トレースバー
    Private Sub barGosa_Scroll(sender As Object, e As EventArgs) Handles barGosa.Scroll
        '近似許容誤差設定
        dKyoyou = barGosa.Value / 10.0
        ' For example, bar value 35 gives 3.5 and the label "3.5%".
        labelGosa.Text = dKyoyou.ToString("0.0") + "%"
        '近似色表示
        dispKinji()
    End Sub
    'ダブルクリック
    Private Sub ColorPanel_DoubleClick(sender As Object, e As EventArgs) Handles ColorPanel.DoubleClick
        ' Opens a new, non-modal Form2 on each double-click, so repeated double-clicks open
        ' several windows.
        Dim form2 As New Form2
        form2.Show()
    End Sub
    'フォームサイズ変更
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        'TabControl設定
        TabControl.Width = Me.Width - 20
        TabControl.Height = Me.Height - 40
        ' The color panel shrinks as the form narrows but is held at 150 pixels or wider.
        ColorPanel.Width = Me.Width - 470
        If ColorPanel.Width < 150 Then
            ColorPanel.Width = 150
        End If
        'DataGridViewサイズ設定
        setDgv()
    End Sub
    'DataGridView関連設定
    Private Sub setDgv()
        'DataGridViewサイズ設定
        dgvCol.Width = Me.Width - 40
        dgvCol.Height = Me.Height - 150 - 150
        ' The name and kana columns share the width left after fixed deductions; a 1000-pixel grid
        ' gives (1000-265)/2 = 367.5, rounded to 368 when stored as an integer width.
        dgvCol.Columns(2).Width = (dgvCol.Width - 60 - 50 - 155) / 2
        dgvCol.Columns(3).Width = (dgvCol.Width - 60 - 50 - 155) / 2

        dgvName.Width = Me.Width - 40
        dgvName.Height = Me.Height - 95 - 40
        ' Uses dgvCol's width, which equals dgvName's because both are set to Me.Width - 40; with
        ' 1000 this gives 385.
        dgvName.Columns(1).Width = (dgvCol.Width - 50 - 180) / 2
        dgvName.Columns(2).Width = (dgvCol.Width - 50 - 180) / 2

    End Sub
    'トラックバーとNumricUpDown反映
    Private Sub dispColor()
        '背景色
        ColorPanel.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value)
        'コード
        labelCode.Text = "Code=#" + Red.Value.ToString("x2") + Green.Value.ToString("x2") + Blue.Value.ToString("x2")
    End Sub
    'RGBの値を近似色検索
    Private Sub dispKinji()
        ' iFound is the index of the row just added, so its color cell can be styled before
        ' sorting.
        Dim iFound As Integer = 0
        Dim dKinji As Double

        'DataGridViewの値を消す
        dgvCol.Rows.Clear()

        For ix As Integer = 0 To iNum

            '近似度取得
            dKinji = (Math.Abs(Red.Value - sCol(ix).colR) _
                    + Math.Abs(Green.Value - sCol(ix).colG) _
                    + Math.Abs(Blue.Value - sCol(ix).colB)) / (255 * 3) * 100

            '近似度が範囲内ならDataGridView追加
            If (dKinji <= dKyoyou) Then
                ' The first column stores similarity as a fraction, here (100-1.31)/100 ≈ 0.987;
                ' the second cell is left blank so that it can be filled with the color.
                dgvCol.Rows.Add((100 - dKinji) / 100, "", sCol(ix).colName, sCol(ix).colKana, sCol(ix).colR, sCol(ix).colG, sCol(ix).colB, "#" + sCol(ix).colR.ToString("x2") + sCol(ix).colG.ToString("x2") + sCol(ix).colB.ToString("x2"))

                '色セル表示
                dgvCol.Rows(iFound).Cells(1).Style.BackColor = Color.FromArgb(sCol(ix).colR, sCol(ix).colG, sCol(ix).colB)
                iFound += 1
            End If
        Next
        'DataGridView降順ソート
        dgvCol.Sort(New KinjiComparer)
        ' Clearing the current cell leaves no row selected after the refill.
        dgvCol.CurrentCell = Nothing
    End Sub
    '近似度（列0の値）の降順に並べる比較（MonoのDataGridViewは書式付きの文字列で比較するため）
    Private Class KinjiComparer
        Implements IComparer
        Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
            ' Comparing y against x reverses the usual order, so higher similarity comes first.
            Return CDbl(y.Cells(0).Value).CompareTo(CDbl(x.Cells(0).Value))
        End Function
    End Class
    '色名検索
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        colorSearch()
    End Sub
    '色名検索テキストコントロール
    Private Sub textSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles textSearch.KeyDown
        ' Enter runs the same search as the button.
        If (e.KeyCode = Keys.Enter) Then
            colorSearch()
        End If
    End Sub
    '色名検索機能
    Private Sub colorSearch()
        Dim iFound As Integer = 0

        'DataGridViewの値を消す
        dgvName.Rows.Clear()
        '入力テキストがなければ無効
        If (textSearch.Text = "") Then
            ' An empty query clears the count and leaves the grid empty.
            labelResult.Text = ""
            Exit Sub
        End If
        For ix = 0 To iNum
            ' Searches for the query as a substring of kana and name joined together, for example
            ' "あか" + "赤" → "あか赤", so a query can match across the join.
            If (sCol(ix).colKana + sCol(ix).colName).IndexOf(textSearch.Text) >= 0 Then
                dgvName.Rows.Add("", sCol(ix).colName, sCol(ix).colKana, sCol(ix).colR, sCol(ix).colG, sCol(ix).colB, "#" + sCol(ix).colR.ToString("x2") + sCol(ix).colG.ToString("x2") + sCol(ix).colB.ToString("x2"))
                dgvName.Rows(iFound).Cells(0).Style.BackColor = Color.FromArgb(sCol(ix).colR, sCol(ix).colG, sCol(ix).colB)
                iFound += 1
            End If
        Next
        '多数対策
        dgvName.CurrentCell = Nothing
        ' Reports how many rows were added.
        labelResult.Text = iFound.ToString() + "件ヒットしました"

    End Sub

End Class
