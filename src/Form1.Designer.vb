<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Red = New System.Windows.Forms.TrackBar()
        Me.Green = New System.Windows.Forms.TrackBar()
        Me.Blue = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ColorPanel = New System.Windows.Forms.Panel()
        Me.labelCode = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.barGosa = New System.Windows.Forms.TrackBar()
        Me.labelGosa = New System.Windows.Forms.Label()
        Me.dgvCol = New System.Windows.Forms.DataGridView()
        Me.dKinji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dColor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dKana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rval = New System.Windows.Forms.NumericUpDown()
        Me.Gval = New System.Windows.Forms.NumericUpDown()
        Me.Bval = New System.Windows.Forms.NumericUpDown()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.labelResult = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.textSearch = New System.Windows.Forms.TextBox()
        Me.dgvName = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barGosa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Red
        '
        Me.Red.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Red.Location = New System.Drawing.Point(45, 15)
        Me.Red.Maximum = 255
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(240, 45)
        Me.Red.TabIndex = 0
        Me.Red.TickFrequency = 10
        Me.Red.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Green
        '
        Me.Green.BackColor = System.Drawing.Color.Honeydew
        Me.Green.Location = New System.Drawing.Point(45, 65)
        Me.Green.Maximum = 255
        Me.Green.Name = "Green"
        Me.Green.Size = New System.Drawing.Size(240, 45)
        Me.Green.TabIndex = 0
        Me.Green.TickFrequency = 10
        Me.Green.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Blue
        '
        Me.Blue.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Blue.Location = New System.Drawing.Point(45, 115)
        Me.Blue.Maximum = 255
        Me.Blue.Name = "Blue"
        Me.Blue.Size = New System.Drawing.Size(240, 45)
        Me.Blue.TabIndex = 0
        Me.Blue.TickFrequency = 10
        Me.Blue.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(15, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "赤"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(15, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "緑"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(15, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "青"
        '
        'ColorPanel
        '
        Me.ColorPanel.BackColor = System.Drawing.Color.Black
        Me.ColorPanel.Location = New System.Drawing.Point(390, 25)
        Me.ColorPanel.Name = "ColorPanel"
        Me.ColorPanel.Size = New System.Drawing.Size(150, 150)
        Me.ColorPanel.TabIndex = 3
        '
        'labelCode
        '
        Me.labelCode.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.labelCode.AutoSize = True
        Me.labelCode.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelCode.Location = New System.Drawing.Point(400, 180)
        Me.labelCode.Name = "labelCode"
        Me.labelCode.Size = New System.Drawing.Size(131, 19)
        Me.labelCode.TabIndex = 4
        Me.labelCode.Text = "Code=#000000"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 14)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "近似色表示"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "許容誤差"
        '
        'barGosa
        '
        Me.barGosa.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.barGosa.Location = New System.Drawing.Point(95, 165)
        Me.barGosa.Maximum = 100
        Me.barGosa.Name = "barGosa"
        Me.barGosa.Size = New System.Drawing.Size(190, 45)
        Me.barGosa.TabIndex = 7
        Me.barGosa.TickFrequency = 10
        Me.barGosa.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.barGosa.Value = 20
        '
        'labelGosa
        '
        Me.labelGosa.AutoSize = True
        Me.labelGosa.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelGosa.Location = New System.Drawing.Point(308, 175)
        Me.labelGosa.Name = "labelGosa"
        Me.labelGosa.Size = New System.Drawing.Size(43, 19)
        Me.labelGosa.TabIndex = 8
        Me.labelGosa.Text = "2.0%"
        Me.labelGosa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgvCol
        '
        Me.dgvCol.AllowUserToAddRows = False
        Me.dgvCol.AllowUserToDeleteRows = False
        Me.dgvCol.AllowUserToResizeRows = False
        Me.dgvCol.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvCol.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvCol.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvCol.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCol.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dKinji, Me.dColor, Me.dName, Me.dKana, Me.dR, Me.dG, Me.dB, Me.dCode})
        Me.dgvCol.Location = New System.Drawing.Point(5, 230)
        Me.dgvCol.MultiSelect = False
        Me.dgvCol.Name = "dgvCol"
        Me.dgvCol.ReadOnly = True
        Me.dgvCol.RowHeadersVisible = False
        Me.dgvCol.RowHeadersWidth = 40
        Me.dgvCol.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvCol.RowTemplate.Height = 21
        Me.dgvCol.Size = New System.Drawing.Size(580, 120)
        Me.dgvCol.TabIndex = 10
        '
        'dKinji
        '
        Me.dKinji.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "0.0%"
        Me.dKinji.DefaultCellStyle = DataGridViewCellStyle7
        Me.dKinji.HeaderText = "近似%"
        Me.dKinji.Name = "dKinji"
        Me.dKinji.ReadOnly = True
        Me.dKinji.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dKinji.Width = 60
        '
        'dColor
        '
        Me.dColor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        Me.dColor.DefaultCellStyle = DataGridViewCellStyle8
        Me.dColor.HeaderText = "色"
        Me.dColor.Name = "dColor"
        Me.dColor.ReadOnly = True
        Me.dColor.Width = 50
        '
        'dName
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dName.DefaultCellStyle = DataGridViewCellStyle9
        Me.dName.HeaderText = "名称"
        Me.dName.Name = "dName"
        Me.dName.ReadOnly = True
        Me.dName.Width = 155
        '
        'dKana
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dKana.DefaultCellStyle = DataGridViewCellStyle10
        Me.dKana.HeaderText = "めいしょう"
        Me.dKana.Name = "dKana"
        Me.dKana.ReadOnly = True
        Me.dKana.Width = 155
        '
        'dR
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dR.DefaultCellStyle = DataGridViewCellStyle11
        Me.dR.HeaderText = "Ｒ"
        Me.dR.Name = "dR"
        Me.dR.ReadOnly = True
        Me.dR.Width = 30
        '
        'dG
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dG.DefaultCellStyle = DataGridViewCellStyle12
        Me.dG.HeaderText = "Ｇ"
        Me.dG.Name = "dG"
        Me.dG.ReadOnly = True
        Me.dG.Width = 30
        '
        'dB
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dB.DefaultCellStyle = DataGridViewCellStyle13
        Me.dB.HeaderText = "Ｂ"
        Me.dB.Name = "dB"
        Me.dB.ReadOnly = True
        Me.dB.Width = 30
        '
        'dCode
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dCode.DefaultCellStyle = DataGridViewCellStyle14
        Me.dCode.HeaderText = "#Code"
        Me.dCode.Name = "dCode"
        Me.dCode.ReadOnly = True
        Me.dCode.Width = 62
        '
        'Rval
        '
        Me.Rval.BackColor = System.Drawing.SystemColors.Control
        Me.Rval.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rval.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rval.InterceptArrowKeys = False
        Me.Rval.Location = New System.Drawing.Point(290, 25)
        Me.Rval.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Rval.Name = "Rval"
        Me.Rval.ReadOnly = True
        Me.Rval.Size = New System.Drawing.Size(60, 22)
        Me.Rval.TabIndex = 0
        Me.Rval.TabStop = False
        Me.Rval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gval
        '
        Me.Gval.BackColor = System.Drawing.SystemColors.Control
        Me.Gval.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Gval.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Gval.InterceptArrowKeys = False
        Me.Gval.Location = New System.Drawing.Point(290, 75)
        Me.Gval.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Gval.Name = "Gval"
        Me.Gval.ReadOnly = True
        Me.Gval.Size = New System.Drawing.Size(60, 22)
        Me.Gval.TabIndex = 0
        Me.Gval.TabStop = False
        Me.Gval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bval
        '
        Me.Bval.BackColor = System.Drawing.SystemColors.Control
        Me.Bval.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Bval.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bval.InterceptArrowKeys = False
        Me.Bval.Location = New System.Drawing.Point(290, 125)
        Me.Bval.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Bval.Name = "Bval"
        Me.Bval.ReadOnly = True
        Me.Bval.Size = New System.Drawing.Size(60, 22)
        Me.Bval.TabIndex = 0
        Me.Bval.TabStop = False
        Me.Bval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(600, 380)
        Me.TabControl.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.labelCode)
        Me.TabPage1.Controls.Add(Me.dgvCol)
        Me.TabPage1.Controls.Add(Me.ColorPanel)
        Me.TabPage1.Controls.Add(Me.Bval)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.labelGosa)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Gval)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Rval)
        Me.TabPage1.Controls.Add(Me.Red)
        Me.TabPage1.Controls.Add(Me.Green)
        Me.TabPage1.Controls.Add(Me.Blue)
        Me.TabPage1.Controls.Add(Me.barGosa)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(592, 354)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "近似色検索"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.labelResult)
        Me.TabPage2.Controls.Add(Me.btnSearch)
        Me.TabPage2.Controls.Add(Me.textSearch)
        Me.TabPage2.Controls.Add(Me.dgvName)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(592, 354)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "色名検索"
        '
        'labelResult
        '
        Me.labelResult.AutoSize = True
        Me.labelResult.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelResult.Location = New System.Drawing.Point(384, 24)
        Me.labelResult.Name = "labelResult"
        Me.labelResult.Size = New System.Drawing.Size(39, 13)
        Me.labelResult.TabIndex = 14
        Me.labelResult.Text = "label4"
        '
        'btnSearch
        '
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSearch.Location = New System.Drawing.Point(280, 20)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(70, 22)
        Me.btnSearch.TabIndex = 13
        Me.btnSearch.Text = "検 索"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'textSearch
        '
        Me.textSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.textSearch.Location = New System.Drawing.Point(35, 20)
        Me.textSearch.Name = "textSearch"
        Me.textSearch.Size = New System.Drawing.Size(200, 22)
        Me.textSearch.TabIndex = 12
        '
        'dgvName
        '
        Me.dgvName.AllowUserToAddRows = False
        Me.dgvName.AllowUserToDeleteRows = False
        Me.dgvName.AllowUserToResizeRows = False
        Me.dgvName.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvName.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvName.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvName.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgvName.Location = New System.Drawing.Point(6, 63)
        Me.dgvName.MultiSelect = False
        Me.dgvName.Name = "dgvName"
        Me.dgvName.ReadOnly = True
        Me.dgvName.RowHeadersVisible = False
        Me.dgvName.RowHeadersWidth = 40
        Me.dgvName.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvName.RowTemplate.Height = 21
        Me.dgvName.Size = New System.Drawing.Size(580, 285)
        Me.dgvName.TabIndex = 11
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn2.HeaderText = "色"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn3.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "めいしょう"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ｒ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 30
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ｇ"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 30
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ｂ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 30
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn8.HeaderText = "#Code"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 62
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(604, 392)
        Me.Controls.Add(Me.TabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "色の名前辞書計画"
        CType(Me.Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barGosa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Red As System.Windows.Forms.TrackBar
    Friend WithEvents Green As System.Windows.Forms.TrackBar
    Friend WithEvents Blue As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColorPanel As System.Windows.Forms.Panel
    Friend WithEvents labelCode As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents barGosa As System.Windows.Forms.TrackBar
    Friend WithEvents labelGosa As System.Windows.Forms.Label
    Friend WithEvents dgvCol As System.Windows.Forms.DataGridView
    Friend WithEvents Rval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Gval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Bval As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents dKinji As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dKana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvName As System.Windows.Forms.DataGridView
    Friend WithEvents labelResult As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents textSearch As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
