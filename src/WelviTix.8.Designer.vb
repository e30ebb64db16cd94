Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle190 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle191 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle192 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle193 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle194 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle195 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle196 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle197 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle198 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle199 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle200 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle201 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle202 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle203 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle204 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle205 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle206 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle207 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle208 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle209 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle210 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle211 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle212 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle213 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle214 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle215 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle216 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle217 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle218 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle219 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle220 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle221 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle222 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle223 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle224 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle225 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle226 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle227 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        '
        'Btn_Add_StrategyList
        '
        Me.Guna2Transition2.SetDecoration(Me.Btn_Add_StrategyList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_StrategyList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_StrategyList.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Add_StrategyList.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Add_StrategyList.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Add_StrategyList.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_StrategyList.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Add_StrategyList.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Add_StrategyList.Image = CType(resources.GetObject("Btn_Add_StrategyList.Image"), System.Drawing.Image)
        Me.Btn_Add_StrategyList.Location = New System.Drawing.Point(1412, 23)
        Me.Btn_Add_StrategyList.Name = "Btn_Add_StrategyList"
        Me.Btn_Add_StrategyList.ShadowDecoration.BorderRadius = 11
        Me.Btn_Add_StrategyList.ShadowDecoration.Enabled = True
        Me.Btn_Add_StrategyList.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_Add_StrategyList.Size = New System.Drawing.Size(103, 32)
        Me.Btn_Add_StrategyList.TabIndex = 732
        Me.Btn_Add_StrategyList.Text = "新增策略"
        Me.Btn_Add_StrategyList.TextOffset = New System.Drawing.Point(-2, 0)
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel7.IsSelectionEnabled = False
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(104, 41)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel7.TabIndex = 19
        Me.Guna2HtmlLabel7.Text = "策略清單"
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel6.IsSelectionEnabled = False
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(90, 41)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(8, 17)
        Me.Guna2HtmlLabel6.TabIndex = 18
        Me.Guna2HtmlLabel6.Text = "/"
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Guna2HtmlLabel5.IsSelectionEnabled = False
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(33, 41)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel5.TabIndex = 17
        Me.Guna2HtmlLabel5.Text = "策略管理"
        '
        'MaterialSwitch1
        '
        Me.MaterialSwitch1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MaterialSwitch1.AutoSize = True
        Me.Guna2Transition2.SetDecoration(Me.MaterialSwitch1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.MaterialSwitch1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.MaterialSwitch1.Depth = 0
        Me.MaterialSwitch1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialSwitch1.ForeColor = System.Drawing.Color.White
        Me.MaterialSwitch1.Location = New System.Drawing.Point(30, 920)
        Me.MaterialSwitch1.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialSwitch1.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialSwitch1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialSwitch1.Name = "MaterialSwitch1"
        Me.MaterialSwitch1.Ripple = True
        Me.MaterialSwitch1.Size = New System.Drawing.Size(122, 37)
        Me.MaterialSwitch1.TabIndex = 16
        Me.MaterialSwitch1.Text = "密集欄位"
        Me.MaterialSwitch1.UseVisualStyleBackColor = True
        '
        'Guna2GroupBox_StratetyList
        '
        Me.Guna2GroupBox_StratetyList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2GroupBox_StratetyList.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox_StratetyList.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_StratetyList.BorderRadius = 9
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.Btn_List_CheckAll)
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.Btn_List_Delete)
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.Btn_List_AddGroup)
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.Btn_List_SelectAll)
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.Guna2HScrollBar_List)
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.Guna2VScrollBar_List)
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.DataGridView_List)
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.Lab_List_SelectQty)
        Me.Guna2GroupBox_StratetyList.Controls.Add(Me.Btn_List_Filter)
        Me.Guna2GroupBox_StratetyList.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_StratetyList.CustomBorderThickness = New System.Windows.Forms.Padding(0, 60, 0, 0)
        Me.Guna2Transition1.SetDecoration(Me.Guna2GroupBox_StratetyList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2GroupBox_StratetyList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2GroupBox_StratetyList.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_StratetyList.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GroupBox_StratetyList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2GroupBox_StratetyList.Location = New System.Drawing.Point(30, 98)
        Me.Guna2GroupBox_StratetyList.Name = "Guna2GroupBox_StratetyList"
        Me.Guna2GroupBox_StratetyList.ShadowDecoration.BorderRadius = 14
        Me.Guna2GroupBox_StratetyList.ShadowDecoration.Depth = 3
        Me.Guna2GroupBox_StratetyList.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(4, 4, 10, 10)
        Me.Guna2GroupBox_StratetyList.Size = New System.Drawing.Size(1594, 816)
        Me.Guna2GroupBox_StratetyList.TabIndex = 10
        '
        'Guna2HScrollBar_List
        '
        Me.Guna2HScrollBar_List.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HScrollBar_List.BorderRadius = 6
        Me.Guna2Transition1.SetDecoration(Me.Guna2HScrollBar_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HScrollBar_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HScrollBar_List.FillColor = System.Drawing.Color.Transparent
        Me.Guna2HScrollBar_List.HighlightOnWheel = True
        Me.Guna2HScrollBar_List.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HScrollBar_List.InUpdate = False
        Me.Guna2HScrollBar_List.LargeChange = 10
        Me.Guna2HScrollBar_List.Location = New System.Drawing.Point(3, 801)
        Me.Guna2HScrollBar_List.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2HScrollBar_List.Name = "Guna2HScrollBar_List"
        Me.Guna2HScrollBar_List.ScrollbarSize = 17
        Me.Guna2HScrollBar_List.Size = New System.Drawing.Size(1567, 17)
        Me.Guna2HScrollBar_List.TabIndex = 14
        Me.Guna2HScrollBar_List.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HScrollBar_List.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        '
        'Guna2VScrollBar_List
        '
        Me.Guna2VScrollBar_List.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_List.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_List.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_List.HighlightOnWheel = True
        Me.Guna2VScrollBar_List.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2VScrollBar_List.InUpdate = False
        Me.Guna2VScrollBar_List.LargeChange = 10
        Me.Guna2VScrollBar_List.Location = New System.Drawing.Point(1569, 104)
        Me.Guna2VScrollBar_List.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2VScrollBar_List.Name = "Guna2VScrollBar_List"
        Me.Guna2VScrollBar_List.ScrollbarSize = 18
        Me.Guna2VScrollBar_List.Size = New System.Drawing.Size(18, 714)
        Me.Guna2VScrollBar_List.TabIndex = 13
        Me.Guna2VScrollBar_List.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_List.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_List.Value = 50
        '
        'DataGridView_List
        '
        Me.DataGridView_List.AllowUserToAddRows = False
        Me.DataGridView_List.AllowUserToDeleteRows = False
        Me.DataGridView_List.AllowUserToResizeRows = False
        DataGridViewCellStyle190.BackColor = System.Drawing.Color.White
        Me.DataGridView_List.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle190
        Me.DataGridView_List.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_List.AutoGenerateColumns = False
        Me.DataGridView_List.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle191.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle191.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle191.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle191.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle191.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle191.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle191.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_List.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle191
        Me.DataGridView_List.ColumnHeadersHeight = 40
        Me.DataGridView_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column6, Me.Column26, Me.Column1, Me.Column16, Me.Column2, Me.Column27, Me.Column3, Me.Column46, Me.Column28, Me.Column5, Me.Column17, Me.Column18, Me.Column4, Me.Column9, Me.Column19, Me.Column7, Me.Column8, Me.Column29, Me.Column30, Me.Column31, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.淨利, Me.Column33, Me.Column10, Me.Column11, Me.EvaluationColumn1, Me.EvaluationColumn2, Me.EvaluationColumn3, Me.EvaluationColumn4, Me.EvaluationColumn5, Me.EvaluationColumn6, Me.EvaluationColumn7, Me.EvaluationColumn8, Me.EvaluationColumn9, Me.EvaluationColumn})
        Me.DataGridView_List.DataSource = Me.BindingSource1
        Me.Guna2Transition2.SetDecoration(Me.DataGridView_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.DataGridView_List, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle192.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle192.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle192.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle192.ForeColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle192.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle192.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle192.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_List.DefaultCellStyle = DataGridViewCellStyle192
        Me.DataGridView_List.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_List.Location = New System.Drawing.Point(0, 70)
        Me.DataGridView_List.Name = "DataGridView_List"
        Me.DataGridView_List.ReadOnly = True
        DataGridViewCellStyle193.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle193.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle193.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle193.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle193.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle193.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle193.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_List.RowHeadersDefaultCellStyle = DataGridViewCellStyle193
        Me.DataGridView_List.RowHeadersVisible = False
        DataGridViewCellStyle194.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle194.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle194.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView_List.RowsDefaultCellStyle = DataGridViewCellStyle194
        Me.DataGridView_List.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_List.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_List.RowTemplate.Height = 36
        Me.DataGridView_List.Size = New System.Drawing.Size(1591, 741)
        Me.DataGridView_List.TabIndex = 0
        Me.DataGridView_List.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridView_List.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridView_List.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridView_List.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_List.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_List.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_List.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_List.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_List.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_List.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DataGridView_List.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_List.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_List.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_List.ThemeStyle.ReadOnly = True
        Me.DataGridView_List.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_List.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_List.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DataGridView_List.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.LightGray
        Me.DataGridView_List.ThemeStyle.RowsStyle.Height = 36
        Me.DataGridView_List.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_List.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column6.DataPropertyName = "選取Img"
        DataGridViewCellStyle195.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle195.NullValue = resources.GetObject("DataGridViewCellStyle195.NullValue")
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle195
        Me.Column6.HeaderText = ""
        Me.Column6.Image = CType(resources.GetObject("Column6.Image"), System.Drawing.Image)
        Me.Column6.MinimumWidth = 40
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.Width = 40
        '
        'Column26
        '
        Me.Column26.DataPropertyName = "選取"
        Me.Column26.HeaderText = "選取"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        Me.Column26.Visible = False
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "商品"
        DataGridViewCellStyle196.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle196.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle196.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle196
        Me.Column1.HeaderText = "商品"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column16
        '
        Me.Column16.DataPropertyName = "報價"
        Me.Column16.HeaderText = "報價"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Visible = False
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "策略"
        DataGridViewCellStyle197.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle197.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle197.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle197
        Me.Column2.HeaderText = "策略"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column27
        '
        Me.Column27.DataPropertyName = "上下架Img"
        Me.Column27.HeaderText = "狀態"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        Me.Column27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "上下架"
        DataGridViewCellStyle198.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle198.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle198.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle198
        Me.Column3.HeaderText = "上下架"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Visible = False
        '
        'Column46
        '
        Me.Column46.DataPropertyName = "停用"
        Me.Column46.HeaderText = "停用"
        Me.Column46.Name = "Column46"
        Me.Column46.ReadOnly = True
        Me.Column46.Visible = False
        '
        'Column28
        '
        Me.Column28.DataPropertyName = "反向Img"
        Me.Column28.HeaderText = "反向"
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        Me.Column28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column28.ToolTipText = "反向下單"
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "反向"
        DataGridViewCellStyle199.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle199.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle199.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle199
        Me.Column5.HeaderText = "反向"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Visible = False
        '
        'Column17
        '
        Me.Column17.DataPropertyName = "Max"
        DataGridViewCellStyle200.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle200
        Me.Column17.HeaderText = "Max_INI"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column17.Visible = False
        '
        'Column18
        '
        Me.Column18.DataPropertyName = "Maxexp"
        DataGridViewCellStyle201.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle201
        Me.Column18.HeaderText = "Max"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.ToolTipText = "最大持有契約數量"
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "權重"
        DataGridViewCellStyle202.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle202.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle202.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle202
        Me.Column4.HeaderText = "權重"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.ToolTipText = "下單倍數"
        '
        'Column9
        '
        Me.Column9.DataPropertyName = "持倉"
        DataGridViewCellStyle203.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle203
        Me.Column9.HeaderText = "持倉_INI"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Visible = False
        '
        'Column19
        '
        Me.Column19.DataPropertyName = "持倉exp"
        DataGridViewCellStyle204.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle204.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle204
        Me.Column19.HeaderText = "持倉"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "進場日"
        DataGridViewCellStyle205.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle205
        Me.Column7.HeaderText = "進場日"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "均價"
        DataGridViewCellStyle206.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle206
        Me.Column8.HeaderText = "均價"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column29
        '
        Me.Column29.DataPropertyName = "損益"
        DataGridViewCellStyle207.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle207
        Me.Column29.HeaderText = "損益"
        Me.Column29.Name = "Column29"
        Me.Column29.ReadOnly = True
        Me.Column29.ToolTipText = "持倉未實現損益"
        '
        'Column30
        '
        Me.Column30.DataPropertyName = "勝率"
        DataGridViewCellStyle208.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column30.DefaultCellStyle = DataGridViewCellStyle208
        Me.Column30.HeaderText = "勝率"
        Me.Column30.Name = "Column30"
        Me.Column30.ReadOnly = True
        '
        'Column31
        '
        Me.Column31.DataPropertyName = "盈虧比"
        DataGridViewCellStyle209.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column31.DefaultCellStyle = DataGridViewCellStyle209
        Me.Column31.HeaderText = "盈虧比"
        Me.Column31.Name = "Column31"
        Me.Column31.ReadOnly = True
        '
        'Column12
        '
        Me.Column12.DataPropertyName = "期望值"
        DataGridViewCellStyle210.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle210
        Me.Column12.HeaderText = "期望值"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column13
        '
        Me.Column13.DataPropertyName = "Kelly值"
        DataGridViewCellStyle211.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle211
        Me.Column13.HeaderText = "Kelly值"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.ToolTipText = "博弈過程利用勝率與盈虧比計算出下注金額(用作策略體質評估用)"
        '
        'Column14
        '
        Me.Column14.DataPropertyName = "Risk值"
        DataGridViewCellStyle212.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle212
        Me.Column14.HeaderText = "Risk值"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.ToolTipText = "策略績效與價格波動計算出策略可承受風險之係數(數值越高越能承受價格波動之風險)"
        '
        'Column15
        '
        Me.Column15.DataPropertyName = "評價值"
        DataGridViewCellStyle213.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle213
        Me.Column15.HeaderText = "評價值"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.ToolTipText = "期望值 * Risk值"
        '
        '淨利
        '
        Me.淨利.DataPropertyName = "淨利"
        DataGridViewCellStyle214.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.淨利.DefaultCellStyle = DataGridViewCellStyle214
        Me.淨利.HeaderText = "淨利"
        Me.淨利.Name = "淨利"
        Me.淨利.ReadOnly = True
        Me.淨利.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column33
        '
        Me.Column33.DataPropertyName = "回檔"
        DataGridViewCellStyle215.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column33.DefaultCellStyle = DataGridViewCellStyle215
        Me.Column33.HeaderText = "回檔"
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "MDD"
        DataGridViewCellStyle216.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle216
        Me.Column10.HeaderText = "MDD"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.ToolTipText = "最大回落金額"
        '
        'Column11
        '
        Me.Column11.DataPropertyName = "RDD"
        DataGridViewCellStyle217.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle217
        Me.Column11.HeaderText = "RDD"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.ToolTipText = "近期回升金額"
        '
        'EvaluationColumn1
        '
        Me.EvaluationColumn1.DataPropertyName = "自訂1"
        DataGridViewCellStyle218.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn1.DefaultCellStyle = DataGridViewCellStyle218
        Me.EvaluationColumn1.HeaderText = "自訂1"
        Me.EvaluationColumn1.Name = "Eva1"
        Me.EvaluationColumn1.ReadOnly = True
        '
        'EvaluationColumn2
        '
        Me.EvaluationColumn2.DataPropertyName = "自訂2"
        DataGridViewCellStyle219.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn2.DefaultCellStyle = DataGridViewCellStyle219
        Me.EvaluationColumn2.HeaderText = "自訂2"
        Me.EvaluationColumn2.Name = "Eva2"
        Me.EvaluationColumn2.ReadOnly = True
        '
        'EvaluationColumn3
        '
        Me.EvaluationColumn3.DataPropertyName = "自訂3"
        DataGridViewCellStyle220.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn3.DefaultCellStyle = DataGridViewCellStyle220
        Me.EvaluationColumn3.HeaderText = "自訂3"
        Me.EvaluationColumn3.Name = "Eva3"
        Me.EvaluationColumn3.ReadOnly = True
        '
        'EvaluationColumn4
        '
        Me.EvaluationColumn4.DataPropertyName = "自訂4"
        DataGridViewCellStyle221.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn4.DefaultCellStyle = DataGridViewCellStyle221
        Me.EvaluationColumn4.HeaderText = "自訂4"
        Me.EvaluationColumn4.Name = "Eva4"
        Me.EvaluationColumn4.ReadOnly = True
        '
        'EvaluationColumn5
        '
        Me.EvaluationColumn5.DataPropertyName = "自訂5"
        DataGridViewCellStyle222.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn5.DefaultCellStyle = DataGridViewCellStyle222
        Me.EvaluationColumn5.HeaderText = "自訂5"
        Me.EvaluationColumn5.Name = "Eva5"
        Me.EvaluationColumn5.ReadOnly = True
        '
        'EvaluationColumn6
        '
        Me.EvaluationColumn6.DataPropertyName = "自訂6"
        DataGridViewCellStyle223.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn6.DefaultCellStyle = DataGridViewCellStyle223
        Me.EvaluationColumn6.HeaderText = "自訂6"
        Me.EvaluationColumn6.Name = "Eva6"
        Me.EvaluationColumn6.ReadOnly = True
        '
        'EvaluationColumn7
        '
        Me.EvaluationColumn7.DataPropertyName = "自訂7"
        DataGridViewCellStyle224.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn7.DefaultCellStyle = DataGridViewCellStyle224
        Me.EvaluationColumn7.HeaderText = "自訂7"
        Me.EvaluationColumn7.Name = "Eva7"
        Me.EvaluationColumn7.ReadOnly = True
        '
        'EvaluationColumn8
        '
        Me.EvaluationColumn8.DataPropertyName = "自訂8"
        DataGridViewCellStyle225.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn8.DefaultCellStyle = DataGridViewCellStyle225
        Me.EvaluationColumn8.HeaderText = "自訂8"
        Me.EvaluationColumn8.Name = "Eva8"
        Me.EvaluationColumn8.ReadOnly = True
        '
        'EvaluationColumn9
        '
        Me.EvaluationColumn9.DataPropertyName = "自訂9"
        DataGridViewCellStyle226.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn9.DefaultCellStyle = DataGridViewCellStyle226
        Me.EvaluationColumn9.HeaderText = "自訂9"
        Me.EvaluationColumn9.Name = "Eva9"
        Me.EvaluationColumn9.ReadOnly = True
        '
        'EvaluationColumn
        '
        Me.EvaluationColumn.DataPropertyName = "自訂10"
        DataGridViewCellStyle227.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EvaluationColumn.DefaultCellStyle = DataGridViewCellStyle227
        Me.EvaluationColumn.HeaderText = "自訂10"
        Me.EvaluationColumn.Name = "Eva10"
        Me.EvaluationColumn.ReadOnly = True
        '
        'Page_Client
        '
        Me.Page_Client.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Page_Client.Controls.Add(Me.Btn_ReSendSignal)
        Me.Page_Client.Controls.Add(Me.Btn_Resert_Client)
        Me.Page_Client.Controls.Add(Me.Btn_Client_TimeIN)
        Me.Page_Client.Controls.Add(Me.Cmb_Client_SubItem)
        Me.Page_Client.Controls.Add(Me.Guna2GroupBox_Client)
        Me.Page_Client.Controls.Add(Me.Btn_Client_Online)
        Me.Page_Client.Controls.Add(Me.pnClientFlag)
        Me.Page_Client.Controls.Add(Me.Btn_Client_ComingSoon)
        Me.Page_Client.Controls.Add(Me.Btn_Client_TimeOut)
        Me.Page_Client.Controls.Add(Me.Btn_Client_Offline)
        Me.Page_Client.Controls.Add(Me.Btn_Client_ALL)
        Me.Page_Client.Controls.Add(Me.FlowLayoutPanel_Client)
        Me.Page_Client.Controls.Add(Me.Guna2HtmlLabel35)
        Me.Page_Client.Controls.Add(Me.Guna2HtmlLabel36)
        Me.Page_Client.Controls.Add(Me.Guna2HtmlLabel37)
        Me.Page_Client.Controls.Add(Me.Guna2Separator10)
        Me.Page_Client.Controls.Add(Me.Label20)
        Me.Page_Client.Controls.Add(Me.Btn_Add_Client)
        Me.Guna2Transition2.SetDecoration(Me.Page_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Page_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Page_Client.Location = New System.Drawing.Point(4, 5)
        Me.Page_Client.Name = "Page_Client"
        Me.Page_Client.Size = New System.Drawing.Size(1656, 960)
        Me.Page_Client.TabIndex = 9
        '
        'Btn_ReSendSignal
        '
        Me.Btn_ReSendSignal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_ReSendSignal.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ReSendSignal.BorderRadius = 6
        Me.Btn_ReSendSignal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_ReSendSignal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_ReSendSignal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ReSendSignal.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_ReSendSignal.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_ReSendSignal.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_ReSendSignal.ForeColor = System.Drawing.Color.White
        Me.Btn_ReSendSignal.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_ReSendSignal.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_ReSendSignal.Image = CType(resources.GetObject("Btn_ReSendSignal.Image"), System.Drawing.Image)
        Me.Btn_ReSendSignal.Location = New System.Drawing.Point(1512, 226)
        Me.Btn_ReSendSignal.Name = "Btn_ReSendSignal"
        Me.Btn_ReSendSignal.ShadowDecoration.BorderRadius = 11
        Me.Btn_ReSendSignal.ShadowDecoration.Enabled = True
        Me.Btn_ReSendSignal.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_ReSendSignal.Size = New System.Drawing.Size(112, 32)
        Me.Btn_ReSendSignal.TabIndex = 11366
        Me.Btn_ReSendSignal.Text = "訊號重送"
        '
        'Btn_Resert_Client
        '
        Me.Btn_Resert_Client.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Resert_Client.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Resert_Client.BorderRadius = 6
        Me.Btn_Resert_Client.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Resert_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Resert_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Resert_Client.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Resert_Client.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Resert_Client.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Resert_Client.ForeColor = System.Drawing.Color.White
        Me.Btn_Resert_Client.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Resert_Client.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Resert_Client.Image = CType(resources.GetObject("Btn_Resert_Client.Image"), System.Drawing.Image)
        Me.Btn_Resert_Client.Location = New System.Drawing.Point(1512, 26)
        Me.Btn_Resert_Client.Name = "Btn_Resert_Client"
        Me.Btn_Resert_Client.ShadowDecoration.BorderRadius = 11
        Me.Btn_Resert_Client.ShadowDecoration.Enabled = True
        Me.Btn_Resert_Client.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_Resert_Client.Size = New System.Drawing.Size(112, 32)
        Me.Btn_Resert_Client.TabIndex = 11365
        Me.Btn_Resert_Client.Text = "連線整理"
        '
        'Btn_Client_TimeIN
        '
        Me.Btn_Client_TimeIN.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Client_TimeIN.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_TimeIN.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_TimeIN.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_TimeIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_TimeIN, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_TimeIN, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_TimeIN.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_TimeIN.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_TimeIN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Client_TimeIN.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_TimeIN.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_TimeIN.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_TimeIN.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Client_TimeIN.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Client_TimeIN.Location = New System.Drawing.Point(303, 220)
        Me.Btn_Client_TimeIN.Name = "Btn_Client_TimeIN"
        Me.Btn_Client_TimeIN.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Client_TimeIN.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Client_TimeIN.TabIndex = 11364
        Me.Btn_Client_TimeIN.Text = "未到期"
        '
        'Cmb_Client_SubItem
        '
        Me.Cmb_Client_SubItem.BackColor = System.Drawing.Color.Transparent
        Me.Cmb_Client_SubItem.BorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Client_SubItem.BorderRadius = 4
        Me.Cmb_Client_SubItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Cmb_Client_SubItem, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Cmb_Client_SubItem, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Cmb_Client_SubItem.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_Client_SubItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Client_SubItem.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Client_SubItem.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Client_SubItem.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Client_SubItem.FocusedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Cmb_Client_SubItem.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_Client_SubItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cmb_Client_SubItem.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Client_SubItem.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_Client_SubItem.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Cmb_Client_SubItem.ItemHeight = 30
        Me.Cmb_Client_SubItem.Items.AddRange(New Object() {"訂閱方案"})
        Me.Cmb_Client_SubItem.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Client_SubItem.ItemsAppearance.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_Client_SubItem.ItemsAppearance.ForeColor = System.Drawing.Color.White
        Me.Cmb_Client_SubItem.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_Client_SubItem.Location = New System.Drawing.Point(590, 222)
        Me.Cmb_Client_SubItem.Name = "Cmb_Client_SubItem"
        Me.Cmb_Client_SubItem.Size = New System.Drawing.Size(208, 36)
        Me.Cmb_Client_SubItem.StartIndex = 0
        Me.Cmb_Client_SubItem.TabIndex = 11363
        '
        'Guna2GroupBox_Client
        '
        Me.Guna2GroupBox_Client.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2GroupBox_Client.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox_Client.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_Client.BorderRadius = 9
        Me.Guna2GroupBox_Client.Controls.Add(Me.Btn_Client_ReCheckConnect)
        Me.Guna2GroupBox_Client.Controls.Add(Me.Btn_Client_Filter)
        Me.Guna2GroupBox_Client.Controls.Add(Me.pnClientSort)
        Me.Guna2GroupBox_Client.Controls.Add(Me.Btn_Client_SelectAll)
        Me.Guna2GroupBox_Client.Controls.Add(Me.Guna2HScrollBar_Clinet)
        Me.Guna2GroupBox_Client.Controls.Add(Me.Guna2VScrollBar_Client)
        Me.Guna2GroupBox_Client.Controls.Add(Me.DataGridView_Client)
        Me.Guna2GroupBox_Client.Controls.Add(Me.Lab_Client_SelectQty)
        Me.Guna2GroupBox_Client.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_Client.CustomBorderThickness = New System.Windows.Forms.Padding(0, 60, 0, 0)
        Me.Guna2Transition1.SetDecoration(Me.Guna2GroupBox_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2GroupBox_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2GroupBox_Client.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_Client.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GroupBox_Client.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2GroupBox_Client.Location = New System.Drawing.Point(30, 275)
        Me.Guna2GroupBox_Client.Name = "Guna2GroupBox_Client"
        Me.Guna2GroupBox_Client.ShadowDecoration.BorderRadius = 14
        Me.Guna2GroupBox_Client.ShadowDecoration.Depth = 3
        Me.Guna2GroupBox_Client.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(4, 4, 10, 10)
        Me.Guna2GroupBox_Client.Size = New System.Drawing.Size(1594, 673)
        Me.Guna2GroupBox_Client.TabIndex = 835
        '
        'pnClientSort
        '
        Me.pnClientSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnClientSort.AutoRoundedCorners = True
        Me.pnClientSort.BorderRadius = 21
        Me.pnClientSort.Controls.Add(Me.Btn_Client_ConnectStatus)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_Status)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_Duedays)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_StopDay)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_StartDay)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_Sub)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_Mail)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_Phone)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_Name)
        Me.pnClientSort.Controls.Add(Me.Btn_Client_Account)
        Me.Guna2Transition2.SetDecoration(Me.pnClientSort, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnClientSort, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnClientSort.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.pnClientSort.Location = New System.Drawing.Point(859, 15)
        Me.pnClientSort.Name = "pnClientSort"
        Me.pnClientSort.Size = New System.Drawing.Size(720, 44)
        Me.pnClientSort.TabIndex = 735
        Me.pnClientSort.Visible = False
        '
        'Btn_Client_ConnectStatus
        '
        Me.Btn_Client_ConnectStatus.AutoRoundedCorners = True
        Me.Btn_Client_ConnectStatus.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ConnectStatus.BorderRadius = 21
        Me.Btn_Client_ConnectStatus.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_ConnectStatus.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_ConnectStatus.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_ConnectStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_ConnectStatus, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_ConnectStatus, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_ConnectStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_ConnectStatus.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
    End Sub
End Class
