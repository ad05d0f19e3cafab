'Mono の Windows Forms は複数スレッドで同時にフォームを作ると落ちるため並列実行しない
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit makes a new instance for each test and calls Dispose afterwards, so every test starts with
''' no open forms.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' This is a single left-button release at (0,0). It is handed to OnMouseUp to act as the user
    ''' letting go of a bar or number box.
    ''' </summary>
    Private Shared ReadOnly Release As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    'プログラムと同じく My.Application にメインフォームを作らせて表示する
    Private Shared Function Start() As Form1
        Dim app As New Global.ColorCode.My.MyApplication
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' Invoking the non-public OnCreateMainForm makes MainForm the same default Form1 instance
        ' the program uses, which the first test checks with Assert.Same.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As Form1 = app.GetType().GetProperty("MainForm", flags).GetValue(app)
        form.Show()
        Return form
    End Function

    'ユーザー操作のイベントをコントロールの Protected な On... メソッドで発生させる
    Private Shared Sub Raise(control As Control, method As String, e As EventArgs)
        ' The name must match a protected instance method that takes one argument. With a wrong
        ' name GetMethod returns Nothing and the Invoke call throws.
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    'Form1 が読む色名データ (先頭 11371 件): 読み, 名称, R, G, B
    Private Shared Function Dictionary() As IEnumerable(Of String())
        Return Global.ColorCode.My.Resources.c_name.Split(vbCr).Take(11371).Select(Function(record) record.Split(vbTab))
    End Function

    '近似色一覧が、許容誤差内の辞書の色だけを近い順に並べていること
    Private Shared Sub AssertNearest(form As Form1, r As Integer, g As Integer, b As Integer, tolerance As Double)
        ' The error is the sum of the absolute channel differences as a percentage of 765. For
        ' example, target (0,0,0) against a record of (5,5,5) gives 15/765*100 ≈ 1.96, which is
        ' inside a 2.0 tolerance.
        Dim expected = Dictionary().Select(Function(f) (Name:=f(1), Gosa:=(Math.Abs(r - Convert.ToInt32(f(2), 16)) + Math.Abs(g - Convert.ToInt32(f(3), 16)) + Math.Abs(b - Convert.ToInt32(f(4), 16))) / (255 * 3) * 100)) _
            .Where(Function(c) c.Gosa <= tolerance).ToList()
        Dim rows = form.dgvCol.Rows.Cast(Of DataGridViewRow)().ToList()
        ' The first column holds similarity, (100 - error) / 100, in descending order, so an exact
        ' match shows as 1.0, formatted "100.0%".
        Assert.Equal(expected.Select(Function(c) (100 - c.Gosa) / 100).OrderByDescending(Function(v) v), rows.Select(Function(row) CDbl(row.Cells(0).Value)))
        ' Names are sorted on both sides because records at equal distance may appear in any
        ' order; only the set of names is compared.
        Assert.Equal(expected.Select(Function(c) c.Name).OrderBy(Function(n) n), rows.Select(Function(row) CStr(row.Cells(2).Value)).OrderBy(Function(n) n))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a snapshot, because disposing a form removes it from OpenForms while the
        ' loop runs.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub Start_ShowsTheDictionaryColorsNearestToBlack()
        Dim form = Start()
        Assert.Same(Global.ColorCode.My.MyProject.Forms.Form1, form)
        Assert.Equal("", form.labelResult.Text)
        ' Before any input the target is black and the default tolerance is 2.0%.
        AssertNearest(form, 0, 0, 0, 2.0)
        Assert.Equal("Black", form.dgvCol.Rows(0).Cells(2).Value)
        Assert.Equal("100.0%", form.dgvCol.Rows(0).Cells(0).FormattedValue)
    End Sub

    <Fact>
    Public Sub TrackBars_ShowTheirValueAndColor_ReleaseListsNearest()
        Dim form = Start()
        ' Each tuple is (bar, number box, value). Each pass searches with all three current
        ' values, so the intermediate colors (30,0,0) and (30,144,0) are also checked.
        For Each t In {(form.Red, form.Rval, 30), (form.Green, form.Gval, 144), (form.Blue, form.Bval, 255)}
            t.Item1.Value = t.Item3
            Raise(t.Item1, "OnScroll", EventArgs.Empty)
            Assert.Equal(t.Item3, CInt(t.Item2.Value))
            Raise(t.Item1, "OnMouseUp", Release)
            AssertNearest(form, form.Red.Value, form.Green.Value, form.Blue.Value, 2.0)
        Next
        Assert.Equal(Color.FromArgb(30, 144, 255), form.ColorPanel.BackColor)
        ' The code is lowercase hex: 30 is 1e, 144 is 90 and 255 is ff.
        Assert.Equal("Code=#1e90ff", form.labelCode.Text)
        Assert.Equal("Clear Chill", form.dgvCol.Rows(0).Cells(2).Value)
    End Sub

    <Fact>
    Public Sub NumberBoxes_MoveTheirBarAndColor_MouseUpListsNearest()
        Dim form = Start()
        For Each t In {(form.Rval, form.Red, 200), (form.Gval, form.Green, 100), (form.Bval, form.Blue, 50)}
            ' Setting the box moves its bar with it, but the list is refreshed only on the
            ' mouse-up that follows.
            t.Item1.Value = t.Item3
            Assert.Equal(t.Item3, t.Item2.Value)
            Raise(t.Item1, "OnMouseUp", Release)
            AssertNearest(form, form.Red.Value, form.Green.Value, form.Blue.Value, 2.0)
        Next
        Assert.Equal(Color.FromArgb(200, 100, 50), form.ColorPanel.BackColor)
        ' 200 is c8, 100 is 64 and 50 is 32.
        Assert.Equal("Code=#c86432", form.labelCode.Text)
    End Sub

    <Fact>
    Public Sub NearestList_PaintsEachRowsColorCellInItsOwnColor()
        Dim form = Start()
        form.Rval.Value = 128 : form.Gval.Value = 128 : form.Bval.Value = 128
        ' The search reads all three values, so a mouse-up on only one box is enough.
        Raise(form.Bval, "OnMouseUp", Release)
        AssertNearest(form, 128, 128, 128, 2.0)
        ' This guarantees the loop checks several rows; cells 4 to 6 hold the row's R, G and B.
        Assert.True(form.dgvCol.Rows.Count > 5)
        For Each row As DataGridViewRow In form.dgvCol.Rows
            Assert.Equal(Color.FromArgb(row.Cells(4).Value, row.Cells(5).Value, row.Cells(6).Value), row.Cells(1).Style.BackColor)
        Next
    End Sub

    <Fact>
    Public Sub ToleranceBar_ShowsPercentAndSearchesAgain()
        Dim form = Start()
        Dim atDefault = form.dgvCol.Rows.Count
        ' The bar counts tenths of a percent, so 25 means 2.5%.
        form.barGosa.Value = 25
        Raise(form.barGosa, "OnScroll", EventArgs.Empty)
        Assert.Equal("2.5%", form.labelGosa.Text)
        AssertNearest(form, 0, 0, 0, 2.5)
        Assert.True(form.dgvCol.Rows.Count > atDefault)
        '0.0% は完全一致の色だけ（境界を含む）
        form.barGosa.Value = 0
        Raise(form.barGosa, "OnScroll", EventArgs.Empty)
        Assert.Equal("0.0%", form.labelGosa.Text)
        Assert.Equal({"Black"}, form.dgvCol.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(2).Value)))
    End Sub

    <Fact>
    Public Sub NameSearch_ByButtonAndEnter_EmptyClears()
        Dim form = Start()
        Dim assertFound = Sub(text As String)
                              ' Matches are looked for in the reading joined to the name and are
                              ' expected in dictionary order, without sorting.
                              Dim expected = Dictionary().Where(Function(f) (f(0) + f(1)).Contains(text)).ToList()
                              Assert.Equal(expected.Select(Function(f) f(1)), form.dgvName.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(1).Value)))
                              Assert.Equal(expected.Count & "件ヒットしました", form.labelResult.Text)
                          End Sub
        form.TabControl.SelectedIndex = 1
        form.textSearch.Text = "Black"
        form.btnSearch.PerformClick()
        assertFound("Black")
        form.textSearch.Text = "Dodger"
        ' Keys other than Enter do not search, so the grid still holds the Black results.
        Raise(form.textSearch, "OnKeyDown", New KeyEventArgs(Keys.D))
        assertFound("Black")
        Raise(form.textSearch, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        assertFound("Dodger")
        ' An empty search clears both the grid and the result label.
        form.textSearch.Text = ""
        form.btnSearch.PerformClick()
        Assert.Equal(0, form.dgvName.Rows.Count)
        Assert.Equal("", form.labelResult.Text)
    End Sub

    <Fact>
    Public Sub SwatchDoubleClick_OpensAForm2WithThatColorEachTime()
        Dim form = Start()
        form.Rval.Value = 30 : form.Gval.Value = 144 : form.Bval.Value = 255
        Raise(form.ColorPanel, "OnDoubleClick", EventArgs.Empty)
        ' A second double-click opens another Form2. The first window keeps its old color because
        ' it copied the values at load.
        form.Rval.Value = 200
        Raise(form.ColorPanel, "OnDoubleClick", EventArgs.Empty)
        Dim windows = Application.OpenForms.OfType(Of Form2)().ToList()
        ' OpenForms lists the windows in the order they opened.
        Assert.Equal({"Code=#1e90ff", "Code=#c890ff"}, windows.Select(Function(w) w.Text))
        Assert.Equal({Color.FromArgb(30, 144, 255), Color.FromArgb(200, 144, 255)}, windows.Select(Function(w) w.BackColor))
    End Sub

    <Fact>
    Public Sub Resize_TabSwatchAndGridsFollowTheForm()
        Dim form = Start()
        form.Size = New Size(800, 500)
        Assert.Equal(New Size(780, 460), form.TabControl.Size)
        Assert.Equal(330, form.ColorPanel.Width)
        Assert.Equal(New Size(760, 200), form.dgvCol.Size)
        Assert.Equal(New Size(760, 365), form.dgvName.Size)
        Assert.Equal(248, form.dgvCol.Columns(2).Width)
        Assert.Equal(265, form.dgvName.Columns(1).Width)
        ' The swatch does not shrink one-for-one with the form: a form 240 narrower gives a panel
        ' 180 narrower.
        form.Width = 560
        Assert.Equal(150, form.ColorPanel.Width)
    End Sub

End Class
