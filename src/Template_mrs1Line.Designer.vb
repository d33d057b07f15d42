<System.ComponentModel.ToolboxItem(True)> _
Partial Class Template_mrs1Line
    Inherits GrapeCity.Win.MultiRow.Template

    'Template overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Template Designer
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロージャは Template Designer で必要です。テンプレート デザイナを使用して変更できます。  
    ' コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim JAN_Style1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim RowHeaderCell1_Style As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell10 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell11 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell12 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.ColumnHeaderCell13 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.JAN = New GrapeCity.Win.MultiRow.NumericUpDownCell
        Me.JAN_NM = New GrapeCity.Win.MultiRow.LabelCell
        Me.BUMON = New GrapeCity.Win.MultiRow.NumericUpDownCell
        Me.BUMON_NM = New GrapeCity.Win.MultiRow.LabelCell
        Me.TAX = New GrapeCity.Win.MultiRow.LabelCell
        Me.chkDelete = New GrapeCity.Win.MultiRow.LabelCell
        Me.EOS = New GrapeCity.Win.MultiRow.LabelCell
        Me.KOSU = New GrapeCity.Win.MultiRow.NumericUpDownCell
        Me.DKIN = New GrapeCity.Win.MultiRow.NumericUpDownCell
        Me.DKEI = New GrapeCity.Win.MultiRow.NumericUpDownCell
        Me.UKIN = New GrapeCity.Win.MultiRow.NumericUpDownCell
        Me.UKEI = New GrapeCity.Win.MultiRow.NumericUpDownCell
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        With Me.Row
            .Border = Border1
            .Cells.Add(Me.JAN)
            .Cells.Add(Me.JAN_NM)
            .Cells.Add(Me.BUMON)
            .Cells.Add(Me.BUMON_NM)
            .Cells.Add(Me.TAX)
            .Cells.Add(Me.chkDelete)
            .Cells.Add(Me.EOS)
            .Cells.Add(Me.KOSU)
            .Cells.Add(Me.DKIN)
            .Cells.Add(Me.DKEI)
            .Cells.Add(Me.UKIN)
            .Cells.Add(Me.UKEI)
            .Cells.Add(Me.RowHeaderCell1)
            .Height = 40
            .Width = 1004
        End With
        With Me.ColumnHeaderSection1
            .Cells.Add(Me.ColumnHeaderCell1)
            .Cells.Add(Me.ColumnHeaderCell2)
            .Cells.Add(Me.ColumnHeaderCell3)
            .Cells.Add(Me.ColumnHeaderCell4)
            .Cells.Add(Me.ColumnHeaderCell5)
            .Cells.Add(Me.ColumnHeaderCell6)
            .Cells.Add(Me.ColumnHeaderCell7)
            .Cells.Add(Me.ColumnHeaderCell8)
            .Cells.Add(Me.ColumnHeaderCell9)
            .Cells.Add(Me.ColumnHeaderCell10)
            .Cells.Add(Me.ColumnHeaderCell11)
            .Cells.Add(Me.ColumnHeaderCell12)
            .Cells.Add(Me.ColumnHeaderCell13)
            .Height = 47
            .Name = "ColumnHeaderSection1"
            .Width = 1004
        End With
        Me.ColumnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell1.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(31, 0)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell1.Size = New System.Drawing.Size(130, 24)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle1.Border = Border2
        CellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.SystemColors.Info
        CellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle1.TextAngle = 0.0!
        CellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle1.TextIndent = 0
        CellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell1.Style = CellStyle1
        Me.ColumnHeaderCell1.TabIndex = 0
        Me.ColumnHeaderCell1.Value = "商品コード*"
        Me.ColumnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell2.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell2.Location = New System.Drawing.Point(161, 0)
        Me.ColumnHeaderCell2.Name = "ColumnHeaderCell2"
        Me.ColumnHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell2.Size = New System.Drawing.Size(297, 24)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle2.Border = Border3
        CellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.SystemColors.Info
        CellStyle2.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle2.TextAngle = 0.0!
        CellStyle2.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle2.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle2.TextIndent = 0
        CellStyle2.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell2.Style = CellStyle2
        Me.ColumnHeaderCell2.TabIndex = 0
        Me.ColumnHeaderCell2.Value = "商品名称"
        Me.ColumnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell3.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell3.Location = New System.Drawing.Point(458, 0)
        Me.ColumnHeaderCell3.Name = "ColumnHeaderCell3"
        Me.ColumnHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell3.Size = New System.Drawing.Size(121, 24)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle3.Border = Border4
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.SystemColors.Info
        CellStyle3.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle3.TextAngle = 0.0!
        CellStyle3.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle3.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle3.TextIndent = 0
        CellStyle3.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell3.Style = CellStyle3
        Me.ColumnHeaderCell3.TabIndex = 0
        Me.ColumnHeaderCell3.Value = "部門*"
        Me.ColumnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell4.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(579, 0)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell4.Size = New System.Drawing.Size(240, 24)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle4.Border = Border5
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.SystemColors.Info
        CellStyle4.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle4.TextAngle = 0.0!
        CellStyle4.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle4.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle4.TextIndent = 0
        CellStyle4.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell4.Style = CellStyle4
        Me.ColumnHeaderCell4.TabIndex = 0
        Me.ColumnHeaderCell4.Value = "部門名称"
        Me.ColumnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell5.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell5.Location = New System.Drawing.Point(819, 0)
        Me.ColumnHeaderCell5.Name = "ColumnHeaderCell5"
        Me.ColumnHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell5.Size = New System.Drawing.Size(120, 24)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle5.Border = Border6
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.SystemColors.Info
        CellStyle5.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle5.TextAngle = 0.0!
        CellStyle5.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle5.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle5.TextIndent = 0
        CellStyle5.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell5.Style = CellStyle5
        Me.ColumnHeaderCell5.TabIndex = 0
        Me.ColumnHeaderCell5.Value = "税区分"
        Me.ColumnHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell6.Location = New System.Drawing.Point(939, 0)
        Me.ColumnHeaderCell6.Name = "ColumnHeaderCell6"
        Me.ColumnHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell6.Size = New System.Drawing.Size(65, 47)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle6.Border = Border7
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.SystemColors.Info
        CellStyle6.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle6.TextAngle = 0.0!
        CellStyle6.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle6.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle6.TextIndent = 0
        CellStyle6.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell6.Style = CellStyle6
        Me.ColumnHeaderCell6.TabIndex = 0
        Me.ColumnHeaderCell6.Value = "取消"
        Me.ColumnHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell7.Location = New System.Drawing.Point(31, 24)
        Me.ColumnHeaderCell7.Name = "ColumnHeaderCell7"
        Me.ColumnHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell7.Size = New System.Drawing.Size(290, 23)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle7.Border = Border8
        CellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.SystemColors.Info
        CellStyle7.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle7.TextAngle = 0.0!
        CellStyle7.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle7.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle7.TextIndent = 0
        CellStyle7.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell7.Style = CellStyle7
        Me.ColumnHeaderCell7.TabIndex = 0
        Me.ColumnHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell8.Location = New System.Drawing.Point(321, 24)
        Me.ColumnHeaderCell8.Name = "ColumnHeaderCell8"
        Me.ColumnHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell8.Size = New System.Drawing.Size(137, 23)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle8.Border = Border9
        CellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ForeColor = System.Drawing.SystemColors.Info
        CellStyle8.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle8.TextAngle = 0.0!
        CellStyle8.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle8.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle8.TextIndent = 0
        CellStyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell8.Style = CellStyle8
        Me.ColumnHeaderCell8.TabIndex = 0
        Me.ColumnHeaderCell8.Value = "数量"
        Me.ColumnHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell9.Location = New System.Drawing.Point(458, 24)
        Me.ColumnHeaderCell9.Name = "ColumnHeaderCell9"
        Me.ColumnHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell9.Size = New System.Drawing.Size(121, 23)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle9.Border = Border10
        CellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.ForeColor = System.Drawing.SystemColors.Info
        CellStyle9.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle9.TextAngle = 0.0!
        CellStyle9.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle9.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle9.TextIndent = 0
        CellStyle9.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell9.Style = CellStyle9
        Me.ColumnHeaderCell9.TabIndex = 0
        Me.ColumnHeaderCell9.Value = "原単価"
        Me.ColumnHeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell10.Location = New System.Drawing.Point(579, 24)
        Me.ColumnHeaderCell10.Name = "ColumnHeaderCell10"
        Me.ColumnHeaderCell10.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell10.Size = New System.Drawing.Size(120, 23)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle10.Border = Border11
        CellStyle10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.ForeColor = System.Drawing.SystemColors.Info
        CellStyle10.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.TextAngle = 0.0!
        CellStyle10.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle10.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle10.TextIndent = 0
        CellStyle10.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell10.Style = CellStyle10
        Me.ColumnHeaderCell10.TabIndex = 0
        Me.ColumnHeaderCell10.Value = "原価金額 (税抜)"
        Me.ColumnHeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell11.Location = New System.Drawing.Point(699, 24)
        Me.ColumnHeaderCell11.Name = "ColumnHeaderCell11"
        Me.ColumnHeaderCell11.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell11.Size = New System.Drawing.Size(120, 23)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle11.Border = Border12
        CellStyle11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.ForeColor = System.Drawing.SystemColors.Info
        CellStyle11.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle11.TextAngle = 0.0!
        CellStyle11.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle11.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle11.TextIndent = 0
        CellStyle11.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell11.Style = CellStyle11
        Me.ColumnHeaderCell11.TabIndex = 0
        Me.ColumnHeaderCell11.Value = "売単価 (税抜)"
        Me.ColumnHeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell12.Location = New System.Drawing.Point(819, 24)
        Me.ColumnHeaderCell12.Name = "ColumnHeaderCell12"
        Me.ColumnHeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.MultiRange
        Me.ColumnHeaderCell12.Size = New System.Drawing.Size(120, 23)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle12.Border = Border13
        CellStyle12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.ForeColor = System.Drawing.SystemColors.Info
        CellStyle12.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.TextAngle = 0.0!
        CellStyle12.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle12.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle12.TextIndent = 0
        CellStyle12.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell12.Style = CellStyle12
        Me.ColumnHeaderCell12.TabIndex = 0
        Me.ColumnHeaderCell12.Value = "売上金額 "
        Me.ColumnHeaderCell13.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell13.Location = New System.Drawing.Point(0, 0)
        Me.ColumnHeaderCell13.Name = "ColumnHeaderCell13"
        Me.ColumnHeaderCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Row
        Me.ColumnHeaderCell13.Size = New System.Drawing.Size(31, 47)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle13.Border = Border14
        CellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle13.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle13.TextAngle = 0.0!
        CellStyle13.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle13.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle13.TextIndent = 0
        CellStyle13.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.ColumnHeaderCell13.Style = CellStyle13
        Me.ColumnHeaderCell13.TabIndex = 0
        Me.JAN.HighlightText = True
        Me.JAN.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JAN.InterceptArrowKeys = False
        Me.JAN.Location = New System.Drawing.Point(31, 0)
        Me.JAN.Maximum = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.JAN.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JAN.Name = "JAN"
        Me.JAN.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.JAN.ShowSpinButtonInEditState = False
        Me.JAN.Size = New System.Drawing.Size(130, 20)
        JAN_Style1.BackColor = System.Drawing.SystemColors.Window
        Border15.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border15.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border15.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border15.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        JAN_Style1.Border = Border15
        JAN_Style1.DisabledForeColor = System.Drawing.SystemColors.GrayText
        JAN_Style1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JAN_Style1.ForeColor = System.Drawing.SystemColors.WindowText
        JAN_Style1.ImeMode = System.Windows.Forms.ImeMode.Off
        JAN_Style1.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        JAN_Style1.SelectionBackColor = System.Drawing.Color.White
        JAN_Style1.SelectionForeColor = System.Drawing.Color.Black
        JAN_Style1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        JAN_Style1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.JAN.Style = JAN_Style1
        Me.JAN.TabIndex = 0
        Me.JAN.Value = 0.0R
        Me.JAN_NM.Location = New System.Drawing.Point(161, 0)
        Me.JAN_NM.Name = "JAN_NM"
        Me.JAN_NM.Selectable = False
        Me.JAN_NM.Size = New System.Drawing.Size(297, 20)
        CellStyle14.BackColor = System.Drawing.SystemColors.Window
        Border16.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border16.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border16.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle14.Border = Border16
        CellStyle14.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle14.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle14.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle14.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle14.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle14.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.JAN_NM.Style = CellStyle14
        Me.JAN_NM.TabIndex = 101
        Me.JAN_NM.TabStop = False
        Me.JAN_NM.Value = ""
        Me.BUMON.HighlightText = True
        Me.BUMON.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BUMON.InterceptArrowKeys = False
        Me.BUMON.Location = New System.Drawing.Point(458, 0)
        Me.BUMON.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.BUMON.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BUMON.Name = "BUMON"
        Me.BUMON.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.BUMON.ShowSpinButtonInEditState = False
        Me.BUMON.Size = New System.Drawing.Size(121, 20)
        CellStyle15.BackColor = System.Drawing.SystemColors.Window
        Border17.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border17.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border17.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border17.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle15.Border = Border17
        CellStyle15.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle15.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle15.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle15.SelectionBackColor = System.Drawing.Color.White
        CellStyle15.SelectionForeColor = System.Drawing.Color.Black
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle15.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.BUMON.Style = CellStyle15
        Me.BUMON.TabIndex = 1
        Me.BUMON.Value = 0.0R
        Me.BUMON_NM.Location = New System.Drawing.Point(579, 0)
        Me.BUMON_NM.Name = "BUMON_NM"
        Me.BUMON_NM.Selectable = False
        Me.BUMON_NM.Size = New System.Drawing.Size(240, 20)
        CellStyle16.BackColor = System.Drawing.SystemColors.Window
        Border18.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border18.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border18.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle16.Border = Border18
        CellStyle16.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle16.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle16.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle16.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle16.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle16.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.BUMON_NM.Style = CellStyle16
        Me.BUMON_NM.TabIndex = 0
        Me.BUMON_NM.Value = ""
        Me.TAX.Location = New System.Drawing.Point(819, 0)
        Me.TAX.Name = "TAX"
        Me.TAX.Selectable = False
        Me.TAX.Size = New System.Drawing.Size(120, 20)
        CellStyle17.BackColor = System.Drawing.SystemColors.Window
        Border19.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border19.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border19.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border19.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle17.Border = Border19
        CellStyle17.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle17.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle17.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle17.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle17.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle17.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.TAX.Style = CellStyle17
        Me.TAX.TabIndex = 0
        Me.TAX.Value = ""
        Me.chkDelete.Location = New System.Drawing.Point(939, 0)
        Me.chkDelete.Name = "chkDelete"
        Me.chkDelete.Selectable = False
        Me.chkDelete.Size = New System.Drawing.Size(65, 40)
        CellStyle18.BackColor = System.Drawing.SystemColors.Window
        Border20.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border20.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border20.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle18.Border = Border20
        CellStyle18.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle18.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle18.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle18.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle18.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.chkDelete.Style = CellStyle18
        Me.chkDelete.TabIndex = 0
        Me.chkDelete.Value = ""
        Me.EOS.Location = New System.Drawing.Point(31, 20)
        Me.EOS.Name = "EOS"
        Me.EOS.Selectable = False
        Me.EOS.Size = New System.Drawing.Size(290, 20)
        CellStyle19.BackColor = System.Drawing.SystemColors.Window
        Border21.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border21.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border21.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle19.Border = Border21
        CellStyle19.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle19.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle19.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle19.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle19.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle19.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.EOS.Style = CellStyle19
        Me.EOS.TabIndex = 100
        Me.EOS.TabStop = False
        Me.KOSU.HighlightText = True
        Me.KOSU.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.KOSU.InterceptArrowKeys = False
        Me.KOSU.Location = New System.Drawing.Point(321, 20)
        Me.KOSU.Maximum = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.KOSU.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147352576})
        Me.KOSU.Name = "KOSU"
        Me.KOSU.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.KOSU.ShowSpinButtonInEditState = False
        Me.KOSU.Size = New System.Drawing.Size(137, 20)
        CellStyle20.BackColor = System.Drawing.SystemColors.Window
        Border22.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border22.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border22.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border22.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle20.Border = Border22
        CellStyle20.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle20.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle20.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle20.SelectionBackColor = System.Drawing.Color.White
        CellStyle20.SelectionForeColor = System.Drawing.Color.Black
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle20.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.KOSU.Style = CellStyle20
        Me.KOSU.TabIndex = 2
        Me.KOSU.ThousandsSeparator = True
        Me.KOSU.Value = 0.0R
        Me.DKIN.DecimalPlaces = 2
        Me.DKIN.HighlightText = True
        Me.DKIN.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DKIN.InterceptArrowKeys = False
        Me.DKIN.Location = New System.Drawing.Point(458, 20)
        Me.DKIN.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.DKIN.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.DKIN.Name = "DKIN"
        Me.DKIN.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.DKIN.ShowSpinButtonInEditState = False
        Me.DKIN.Size = New System.Drawing.Size(121, 20)
        CellStyle21.BackColor = System.Drawing.SystemColors.Window
        Border23.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border23.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border23.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border23.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle21.Border = Border23
        CellStyle21.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle21.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle21.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle21.SelectionBackColor = System.Drawing.Color.White
        CellStyle21.SelectionForeColor = System.Drawing.Color.Black
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle21.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.DKIN.Style = CellStyle21
        Me.DKIN.TabIndex = 3
        Me.DKIN.ThousandsSeparator = True
        Me.DKIN.Value = 0.0R
        Me.DKEI.HighlightText = True
        Me.DKEI.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DKEI.InterceptArrowKeys = False
        Me.DKEI.Location = New System.Drawing.Point(579, 20)
        Me.DKEI.Name = "DKEI"
        Me.DKEI.Selectable = False
        Me.DKEI.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.DKEI.ShowSpinButtonInEditState = False
        Me.DKEI.Size = New System.Drawing.Size(120, 20)
        CellStyle22.BackColor = System.Drawing.SystemColors.Window
        Border24.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border24.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border24.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border24.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle22.Border = Border24
        CellStyle22.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle22.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle22.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.DKEI.Style = CellStyle22
        Me.DKEI.TabIndex = 0
        Me.DKEI.ThousandsSeparator = True
        Me.DKEI.Value = 0.0R
        Me.UKIN.HighlightText = True
        Me.UKIN.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UKIN.InterceptArrowKeys = False
        Me.UKIN.Location = New System.Drawing.Point(699, 20)
        Me.UKIN.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.UKIN.Minimum = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.UKIN.Name = "UKIN"
        Me.UKIN.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.UKIN.ShowSpinButtonInEditState = False
        Me.UKIN.Size = New System.Drawing.Size(120, 20)
        CellStyle23.BackColor = System.Drawing.SystemColors.Window
        Border25.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border25.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border25.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border25.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle23.Border = Border25
        CellStyle23.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle23.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle23.SelectionBackColor = System.Drawing.Color.White
        CellStyle23.SelectionForeColor = System.Drawing.Color.Black
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle23.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.UKIN.Style = CellStyle23
        Me.UKIN.TabIndex = 4
        Me.UKIN.ThousandsSeparator = True
        Me.UKIN.Value = 0.0R
        Me.UKEI.HighlightText = True
        Me.UKEI.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UKEI.InterceptArrowKeys = False
        Me.UKEI.Location = New System.Drawing.Point(819, 20)
        Me.UKEI.Name = "UKEI"
        Me.UKEI.Selectable = False
        Me.UKEI.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.UKEI.ShowSpinButtonInEditState = False
        Me.UKEI.Size = New System.Drawing.Size(120, 20)
        CellStyle24.BackColor = System.Drawing.SystemColors.Window
        Border26.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border26.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border26.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border26.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle24.Border = Border26
        CellStyle24.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle24.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle24.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle24.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.UKEI.Style = CellStyle24
        Me.UKEI.TabIndex = 0
        Me.UKEI.ThousandsSeparator = True
        Me.UKEI.Value = 0.0R
        Me.RowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.ShowIndicator = False
        Me.RowHeaderCell1.Size = New System.Drawing.Size(31, 40)
        RowHeaderCell1_Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        RowHeaderCell1_Style.Border = Border27
        RowHeaderCell1_Style.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        RowHeaderCell1_Style.ForeColor = System.Drawing.SystemColors.ControlText
        RowHeaderCell1_Style.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        RowHeaderCell1_Style.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        RowHeaderCell1_Style.TextAngle = 0.0!
        RowHeaderCell1_Style.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        RowHeaderCell1_Style.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        RowHeaderCell1_Style.TextIndent = 0
        RowHeaderCell1_Style.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RowHeaderCell1.Style = RowHeaderCell1_Style
        Me.RowHeaderCell1.TabIndex = 0
        Me.RowHeaderCell1.ValueFormat = "%1%"
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Height = 87
        Me.Width = 1004

    End Sub
    Friend WithEvents JAN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents JAN_NM As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents BUMON As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents BUMON_NM As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents TAX As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents chkDelete As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents EOS As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents KOSU As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents DKIN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents DKEI As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents UKIN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents UKEI As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell11 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell12 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell13 As GrapeCity.Win.MultiRow.ColumnHeaderCell

End Class
