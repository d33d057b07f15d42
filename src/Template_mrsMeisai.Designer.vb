<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Partial Class Template_mrsMeisai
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

    'NOTE: The following procedure is required by the Template Designer
    'It can be modified using the Template Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle48 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle49 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle50 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle51 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle52 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle53 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle54 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle55 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle56 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.JAN = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.JAN_NM = New GrapeCity.Win.MultiRow.LabelCell()
        Me.BUMON = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.BUMON_NM = New GrapeCity.Win.MultiRow.LabelCell()
        Me.TAX = New GrapeCity.Win.MultiRow.LabelCell()
        Me.chkDelete = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.EOS = New GrapeCity.Win.MultiRow.LabelCell()
        Me.KOSU = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.DKIN = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.DKEI = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.UKIN = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.UKEI = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        '
        'Row
        '
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Black)
        Me.Row.Border = Border1
        Me.Row.Cells.Add(Me.JAN)
        Me.Row.Cells.Add(Me.JAN_NM)
        Me.Row.Cells.Add(Me.BUMON)
        Me.Row.Cells.Add(Me.BUMON_NM)
        Me.Row.Cells.Add(Me.TAX)
        Me.Row.Cells.Add(Me.chkDelete)
        Me.Row.Cells.Add(Me.EOS)
        Me.Row.Cells.Add(Me.KOSU)
        Me.Row.Cells.Add(Me.DKIN)
        Me.Row.Cells.Add(Me.DKEI)
        Me.Row.Cells.Add(Me.UKIN)
        Me.Row.Cells.Add(Me.UKEI)
        Me.Row.Cells.Add(Me.RowHeaderCell1)
        Me.Row.Height = 40
        Me.Row.Width = 983
        '
        'JAN
        '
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
        CellStyle44.BackColor = System.Drawing.SystemColors.Window
        Border2.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border2.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border2.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border2.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle44.Border = Border2
        CellStyle44.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle44.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle44.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle44.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle44.SelectionBackColor = System.Drawing.Color.White
        CellStyle44.SelectionForeColor = System.Drawing.Color.Black
        CellStyle44.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle44.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.JAN.Style = CellStyle44
        Me.JAN.TabIndex = 0
        Me.JAN.Value = 0.0R
        '
        'JAN_NM
        '
        Me.JAN_NM.Location = New System.Drawing.Point(161, 0)
        Me.JAN_NM.Name = "JAN_NM"
        Me.JAN_NM.Selectable = False
        Me.JAN_NM.Size = New System.Drawing.Size(297, 20)
        CellStyle45.BackColor = System.Drawing.SystemColors.Window
        Border3.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border3.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border3.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle45.Border = Border3
        CellStyle45.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle45.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle45.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle45.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle45.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle45.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle45.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.JAN_NM.Style = CellStyle45
        Me.JAN_NM.TabIndex = 0
        Me.JAN_NM.Value = ""
        '
        'BUMON
        '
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
        CellStyle46.BackColor = System.Drawing.SystemColors.Window
        Border4.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border4.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border4.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border4.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle46.Border = Border4
        CellStyle46.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle46.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle46.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle46.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle46.SelectionBackColor = System.Drawing.Color.White
        CellStyle46.SelectionForeColor = System.Drawing.Color.Black
        CellStyle46.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle46.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.BUMON.Style = CellStyle46
        Me.BUMON.TabIndex = 1
        Me.BUMON.Value = 0.0R
        '
        'BUMON_NM
        '
        Me.BUMON_NM.Location = New System.Drawing.Point(579, 0)
        Me.BUMON_NM.Name = "BUMON_NM"
        Me.BUMON_NM.Selectable = False
        Me.BUMON_NM.Size = New System.Drawing.Size(240, 20)
        CellStyle47.BackColor = System.Drawing.SystemColors.Window
        Border5.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border5.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border5.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle47.Border = Border5
        CellStyle47.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle47.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle47.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle47.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle47.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle47.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle47.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.BUMON_NM.Style = CellStyle47
        Me.BUMON_NM.TabIndex = 0
        Me.BUMON_NM.Value = ""
        '
        'TAX
        '
        Me.TAX.Location = New System.Drawing.Point(819, 0)
        Me.TAX.Name = "TAX"
        Me.TAX.Selectable = False
        Me.TAX.Size = New System.Drawing.Size(120, 20)
        CellStyle48.BackColor = System.Drawing.SystemColors.Window
        Border6.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border6.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border6.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border6.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle48.Border = Border6
        CellStyle48.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle48.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle48.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle48.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle48.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle48.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle48.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle48.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.TAX.Style = CellStyle48
        Me.TAX.TabIndex = 0
        Me.TAX.Value = ""
        '
        'chkDelete
        '
        Me.chkDelete.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDelete.Location = New System.Drawing.Point(939, 0)
        Me.chkDelete.Name = "chkDelete"
        Me.chkDelete.Size = New System.Drawing.Size(44, 40)
        CellStyle49.BackColor = System.Drawing.SystemColors.Window
        Border7.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border7.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border7.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle49.Border = Border7
        CellStyle49.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle49.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle49.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle49.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle49.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle49.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle49.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.chkDelete.Style = CellStyle49
        Me.chkDelete.TabIndex = 5
        Me.chkDelete.TabStop = False
        Me.chkDelete.Text = ""
        Me.chkDelete.TrueValue = "1"
        Me.chkDelete.Value = False
        '
        'EOS
        '
        Me.EOS.Location = New System.Drawing.Point(31, 20)
        Me.EOS.Name = "EOS"
        Me.EOS.Selectable = False
        Me.EOS.Size = New System.Drawing.Size(290, 20)
        CellStyle50.BackColor = System.Drawing.SystemColors.Window
        Border8.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border8.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border8.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle50.Border = Border8
        CellStyle50.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle50.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle50.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle50.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle50.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle50.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle50.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle50.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.EOS.Style = CellStyle50
        Me.EOS.TabIndex = 0
        '
        'KOSU
        '
        Me.KOSU.HighlightText = True
        Me.KOSU.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.KOSU.InterceptArrowKeys = False
        Me.KOSU.Location = New System.Drawing.Point(321, 20)
        Me.KOSU.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.KOSU.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.KOSU.Name = "KOSU"
        Me.KOSU.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.KOSU.ShowSpinButtonInEditState = False
        Me.KOSU.Size = New System.Drawing.Size(137, 20)
        CellStyle51.BackColor = System.Drawing.SystemColors.Window
        Border9.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border9.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border9.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border9.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle51.Border = Border9
        CellStyle51.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle51.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle51.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle51.SelectionBackColor = System.Drawing.Color.White
        CellStyle51.SelectionForeColor = System.Drawing.Color.Black
        CellStyle51.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle51.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.KOSU.Style = CellStyle51
        Me.KOSU.TabIndex = 2
        Me.KOSU.ThousandsSeparator = True
        Me.KOSU.Value = 0.0R
        '
        'DKIN
        '
        Me.DKIN.DecimalPlaces = 2
        Me.DKIN.HighlightText = True
        Me.DKIN.Location = New System.Drawing.Point(458, 20)
        Me.DKIN.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.DKIN.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.DKIN.Name = "DKIN"
        Me.DKIN.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.DKIN.ShowSpinButtonInEditState = False
        Me.DKIN.Size = New System.Drawing.Size(121, 20)
        CellStyle52.BackColor = System.Drawing.SystemColors.Window
        Border10.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border10.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border10.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border10.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle52.Border = Border10
        CellStyle52.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle52.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle52.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle52.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle52.SelectionBackColor = System.Drawing.Color.White
        CellStyle52.SelectionForeColor = System.Drawing.Color.Black
        CellStyle52.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle52.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.DKIN.Style = CellStyle52
        Me.DKIN.TabIndex = 3
        Me.DKIN.ThousandsSeparator = True
        Me.DKIN.Value = 0.0R
        '
        'DKEI
        '
        Me.DKEI.HighlightText = True
        Me.DKEI.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DKEI.InterceptArrowKeys = False
        Me.DKEI.Location = New System.Drawing.Point(579, 20)
        Me.DKEI.Name = "DKEI"
        Me.DKEI.Selectable = False
        Me.DKEI.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.DKEI.ShowSpinButtonInEditState = False
        Me.DKEI.Size = New System.Drawing.Size(120, 20)
        CellStyle53.BackColor = System.Drawing.SystemColors.Window
        Border11.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border11.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border11.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border11.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle53.Border = Border11
        CellStyle53.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle53.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle53.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle53.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle53.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle53.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.DKEI.Style = CellStyle53
        Me.DKEI.TabIndex = 0
        Me.DKEI.ThousandsSeparator = True
        Me.DKEI.Value = 0.0R
        '
        'UKIN
        '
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
        CellStyle54.BackColor = System.Drawing.SystemColors.Window
        Border12.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border12.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border12.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border12.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle54.Border = Border12
        CellStyle54.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle54.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle54.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle54.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle54.SelectionBackColor = System.Drawing.Color.White
        CellStyle54.SelectionForeColor = System.Drawing.Color.Black
        CellStyle54.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle54.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.UKIN.Style = CellStyle54
        Me.UKIN.TabIndex = 4
        Me.UKIN.ThousandsSeparator = True
        Me.UKIN.Value = 0.0R
        '
        'UKEI
        '
        Me.UKEI.HighlightText = True
        Me.UKEI.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UKEI.InterceptArrowKeys = False
        Me.UKEI.Location = New System.Drawing.Point(819, 20)
        Me.UKEI.Name = "UKEI"
        Me.UKEI.Selectable = False
        Me.UKEI.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.UKEI.ShowSpinButtonInEditState = False
        Me.UKEI.Size = New System.Drawing.Size(120, 20)
        CellStyle55.BackColor = System.Drawing.SystemColors.Window
        Border13.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border13.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border13.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        Border13.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.LightGray)
        CellStyle55.Border = Border13
        CellStyle55.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle55.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle55.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle55.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle55.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.On
        CellStyle55.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle55.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        Me.UKEI.Style = CellStyle55
        Me.UKEI.TabIndex = 0
        Me.UKEI.ThousandsSeparator = True
        Me.UKEI.Value = 0.0R
        '
        'RowHeaderCell1
        '
        Me.RowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.Size = New System.Drawing.Size(31, 40)
        CellStyle56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle56.Border = Border14
        CellStyle56.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle56.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle56.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle56.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle56.TextAngle = 0.0!
        CellStyle56.TextEffect = GrapeCity.Win.MultiRow.TextEffect.None
        CellStyle56.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle56.TextIndent = 0
        CellStyle56.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.RowHeaderCell1.Style = CellStyle56
        Me.RowHeaderCell1.TabIndex = 0
        Me.RowHeaderCell1.ValueFormat = "%1%"
        '
        'Template_mrsMeisai
        '
        Me.Height = 40
        Me.Width = 983

    End Sub

    Friend WithEvents JAN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents JAN_NM As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents BUMON As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents BUMON_NM As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents TAX As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents chkDelete As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents EOS As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents KOSU As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents DKIN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents DKEI As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents UKIN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents UKEI As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell

End Class
