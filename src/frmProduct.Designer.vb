<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProduct
    Inherits CommonLib.frmDockContents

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProduct))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.ControlPanel2 = New CommonLib.ControlPanel(Me.components)
        Me.grdData = New CommonLib.ControlGridView(Me.components)
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControlPanel1 = New CommonLib.ControlPanel(Me.components)
        Me.ControlCombobox4 = New CommonLib.ControlCombobox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ControlTextBox1 = New CommonLib.ControlTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ControlCombobox3 = New CommonLib.ControlCombobox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ControlCombobox2 = New CommonLib.ControlCombobox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ControlCombobox1 = New CommonLib.ControlCombobox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbDataSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbDataFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ControlPanel2.SuspendLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ControlPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.ControlPanel2)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.ControlPanel1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(849, 462)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(849, 497)
        Me.ToolStripContainer1.TabIndex = 0
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'ControlPanel2
        '
        Me.ControlPanel2.BorderStyle = CommonLib.ControlPanel.solaBorderStyle.soBorderCircle
        Me.ControlPanel2.Controls.Add(Me.grdData)
        Me.ControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ControlPanel2.Location = New System.Drawing.Point(0, 79)
        Me.ControlPanel2.Name = "ControlPanel2"
        Me.ControlPanel2.Padding = New System.Windows.Forms.Padding(5)
        Me.ControlPanel2.Size = New System.Drawing.Size(849, 383)
        Me.ControlPanel2.solaCircleArc = 10
        Me.ControlPanel2.solaCircleColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ControlPanel2.solaCircleWidth = 3
        Me.ControlPanel2.solaPadding = New System.Windows.Forms.Padding(0)
        Me.ControlPanel2.TabIndex = 1
        '
        'grdData
        '
        Me.grdData.AllowUserToAddRows = False
        Me.grdData.AllowUserToDeleteRows = False
        Me.grdData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.grdData.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.grdData.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grdData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdData.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenVertical
        Me.grdData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.grdData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdData.Location = New System.Drawing.Point(5, 5)
        Me.grdData.Name = "grdData"
        Me.grdData.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.grdData.RowTemplate.Height = 21
        Me.grdData.Size = New System.Drawing.Size(839, 373)
        Me.grdData.solaAutoRowSize = False
        Me.grdData.solaBackSpace = True
        Me.grdData.solaJoinColumnHeadText = False
        Me.grdData.solaMoveEnter = False
        Me.grdData.solaRowJoin = Nothing
        Me.grdData.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 90
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 90
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 90
        '
        'ControlPanel1
        '
        Me.ControlPanel1.BorderStyle = CommonLib.ControlPanel.solaBorderStyle.soBorderCircle
        Me.ControlPanel1.Controls.Add(Me.ControlCombobox4)
        Me.ControlPanel1.Controls.Add(Me.Label5)
        Me.ControlPanel1.Controls.Add(Me.ControlTextBox1)
        Me.ControlPanel1.Controls.Add(Me.Label4)
        Me.ControlPanel1.Controls.Add(Me.ControlCombobox3)
        Me.ControlPanel1.Controls.Add(Me.Label3)
        Me.ControlPanel1.Controls.Add(Me.ControlCombobox2)
        Me.ControlPanel1.Controls.Add(Me.Label2)
        Me.ControlPanel1.Controls.Add(Me.ControlCombobox1)
        Me.ControlPanel1.Controls.Add(Me.Label1)
        Me.ControlPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ControlPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ControlPanel1.Name = "ControlPanel1"
        Me.ControlPanel1.Padding = New System.Windows.Forms.Padding(5)
        Me.ControlPanel1.Size = New System.Drawing.Size(849, 79)
        Me.ControlPanel1.solaCircleArc = 10
        Me.ControlPanel1.solaCircleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ControlPanel1.solaCircleWidth = 3
        Me.ControlPanel1.solaPadding = New System.Windows.Forms.Padding(0)
        Me.ControlPanel1.TabIndex = 0
        '
        'ControlCombobox4
        '
        Me.ControlCombobox4.FormattingEnabled = True
        Me.ControlCombobox4.Location = New System.Drawing.Point(637, 11)
        Me.ControlCombobox4.Name = "ControlCombobox4"
        Me.ControlCombobox4.Size = New System.Drawing.Size(201, 28)
        Me.ControlCombobox4.solaClipCodeMst = False
        Me.ControlCombobox4.solaClipCodeMstKeyName = Nothing
        Me.ControlCombobox4.solaClipCodeMstSortASC = True
        Me.ControlCombobox4.solaSelectedDelete = True
        Me.ControlCombobox4.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(553, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "カテゴリ３："
        '
        'ControlTextBox1
        '
        Me.ControlTextBox1.Location = New System.Drawing.Point(89, 43)
        Me.ControlTextBox1.Name = "ControlTextBox1"
        Me.ControlTextBox1.Size = New System.Drawing.Size(353, 27)
        Me.ControlTextBox1.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "商品名："
        '
        'ControlCombobox3
        '
        Me.ControlCombobox3.FormattingEnabled = True
        Me.ControlCombobox3.Location = New System.Drawing.Point(608, 42)
        Me.ControlCombobox3.Name = "ControlCombobox3"
        Me.ControlCombobox3.Size = New System.Drawing.Size(184, 28)
        Me.ControlCombobox3.solaClipCodeMst = False
        Me.ControlCombobox3.solaClipCodeMstKeyName = Nothing
        Me.ControlCombobox3.solaClipCodeMstSortASC = True
        Me.ControlCombobox3.solaSelectedDelete = True
        Me.ControlCombobox3.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(541, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "ブランド："
        '
        'ControlCombobox2
        '
        Me.ControlCombobox2.FormattingEnabled = True
        Me.ControlCombobox2.Location = New System.Drawing.Point(346, 9)
        Me.ControlCombobox2.Name = "ControlCombobox2"
        Me.ControlCombobox2.Size = New System.Drawing.Size(201, 28)
        Me.ControlCombobox2.solaClipCodeMst = False
        Me.ControlCombobox2.solaClipCodeMstKeyName = Nothing
        Me.ControlCombobox2.solaClipCodeMstSortASC = True
        Me.ControlCombobox2.solaSelectedDelete = True
        Me.ControlCombobox2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(263, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "カテゴリ２："
        '
        'ControlCombobox1
        '
        Me.ControlCombobox1.FormattingEnabled = True
        Me.ControlCombobox1.Location = New System.Drawing.Point(89, 11)
        Me.ControlCombobox1.Name = "ControlCombobox1"
        Me.ControlCombobox1.Size = New System.Drawing.Size(168, 28)
        Me.ControlCombobox1.solaClipCodeMst = False
        Me.ControlCombobox1.solaClipCodeMstKeyName = Nothing
        Me.ControlCombobox1.solaClipCodeMstSortASC = True
        Me.ControlCombobox1.solaSelectedDelete = True
        Me.ControlCombobox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "カテゴリ１："
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(28, 28)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbDataSave, Me.tsbDataFind, Me.ToolStripSeparator1, Me.tsbClear, Me.ToolStripSeparator2, Me.tsbClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(849, 35)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbDataSave
        '
        Me.tsbDataSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tsbDataSave.Image = CType(resources.GetObject("tsbDataSave.Image"), System.Drawing.Image)
        Me.tsbDataSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDataSave.Name = "tsbDataSave"
        Me.tsbDataSave.Size = New System.Drawing.Size(106, 32)
        Me.tsbDataSave.Text = "登録・更新"
        '
        'tsbDataFind
        '
        Me.tsbDataFind.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tsbDataFind.Image = CType(resources.GetObject("tsbDataFind.Image"), System.Drawing.Image)
        Me.tsbDataFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDataFind.Name = "tsbDataFind"
        Me.tsbDataFind.Size = New System.Drawing.Size(93, 32)
        Me.tsbDataFind.Text = "検索開始"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 35)
        '
        'tsbClear
        '
        Me.tsbClear.ForeColor = System.Drawing.Color.Green
        Me.tsbClear.Image = CType(resources.GetObject("tsbClear.Image"), System.Drawing.Image)
        Me.tsbClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Size = New System.Drawing.Size(80, 32)
        Me.tsbClear.Text = "クリア"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 35)
        '
        'tsbClose
        '
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsbClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(80, 32)
        Me.tsbClose.Text = "閉じる"
        '
        'frmProduct
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(849, 497)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.isLoad = False
        Me.Margin = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.Name = "frmProduct"
        Me.Text = "商品マスタ"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ControlPanel2.ResumeLayout(False)
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlPanel1.ResumeLayout(False)
        Me.ControlPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbDataSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ControlPanel2 As CommonLib.ControlPanel
    Friend WithEvents ControlPanel1 As CommonLib.ControlPanel
    Friend WithEvents grdData As CommonLib.ControlGridView
    Friend WithEvents ControlCombobox2 As CommonLib.ControlCombobox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ControlCombobox1 As CommonLib.ControlCombobox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ControlTextBox1 As CommonLib.ControlTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ControlCombobox3 As CommonLib.ControlCombobox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tsbDataFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControlCombobox4 As CommonLib.ControlCombobox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
