Imports System.Drawing
Imports GrapeCity.Win.MultiRow
Imports Xunit

Public Class TemplateTests

    ''' <summary>
    ''' Expected names in cell order. AssertTwoLineRow compares the whole sequence, so adding,
    ''' removing or reordering a row cell in either template fails both tests.
    ''' </summary>
    Private Shared ReadOnly RowCellNames As String() = {"JAN", "JAN_NM", "BUMON", "BUMON_NM", "TAX", "chkDelete",
        "EOS", "KOSU", "DKIN", "DKEI", "UKIN", "UKEI", "RowHeaderCell1"}

    ''' <summary>
    ''' Single throws when no cell, or more than one cell, has the name, so a duplicated name fails
    ''' the test instead of one of the matches being picked.
    ''' </summary>
    Private Shared Function CellNamed(ByVal cells As IEnumerable(Of Cell), ByVal name As String) As Cell
        Return cells.Single(Function(c) c.Name = name)
    End Function

    ' Both templates lay the entry out on two 20-pixel lines; the cancel cell and the row header span both.
    Private Shared Sub AssertTwoLineRow(ByVal row As Row)
        Assert.Equal(RowCellNames, row.Cells.Select(Function(c) c.Name))
        Assert.Equal(40, row.Height)
        For Each name In {"JAN", "JAN_NM", "BUMON", "BUMON_NM", "TAX"}
            Assert.Equal(0, CellNamed(row.Cells, name).Location.Y)
            Assert.Equal(20, CellNamed(row.Cells, name).Size.Height)
        Next
        For Each name In {"EOS", "KOSU", "DKIN", "DKEI", "UKIN", "UKEI"}
            Assert.Equal(20, CellNamed(row.Cells, name).Location.Y)
            Assert.Equal(20, CellNamed(row.Cells, name).Size.Height)
        Next
        For Each name In {"chkDelete", "RowHeaderCell1"}
            Assert.Equal(0, CellNamed(row.Cells, name).Location.Y)
            Assert.Equal(40, CellNamed(row.Cells, name).Size.Height)
        Next
    End Sub

    <Fact>
    Public Sub DetailTemplateHoldsTheTwoLineRowWithACancelCheckBox()
        Using template As New H0404MT.Template_mrsMeisai()
            ' The detail template has no header sections, so its height equals the 40-pixel row.
            Assert.Equal(New Size(983, 40), New Size(template.Width, template.Height))
            Assert.Empty(template.ColumnHeaders)
            AssertTwoLineRow(template.Row)
            Dim chkDelete = Assert.IsType(Of CheckBoxCell)(CellNamed(template.Row.Cells, "chkDelete"))
            ' TrueValue must be the string "1"; a Boolean True would not equal it.
            Assert.Equal("1", chkDelete.TrueValue)
        End Using
    End Sub

    <Fact>
    Public Sub EntryTemplateHoldsCaptionedHeadersOverTheSameRow()
        Using template As New H0404MT.Template_mrs1Line()
            ' The height of 87 is the 47-pixel header section plus the 40-pixel row.
            Assert.Equal(New Size(1004, 87), New Size(template.Width, template.Height))
            Dim section = Assert.Single(template.ColumnHeaders)
            Assert.Equal(47, section.Height)
            ' Captions are compared in cell order and exactly, including the trailing space in the
            ' twelfth. The seventh cell and the last cell have no caption.
            Assert.Equal({"商品コード*", "商品名称", "部門*", "部門名称", "税区分", "取消",
                          Nothing, "数量", "原単価", "原価金額 (税抜)", "売単価 (税抜)", "売上金額 ", Nothing},
                         section.Cells.Select(Function(c) c.Value))
            ' Cells one to six sit on the header's top line at Y 0, and cells seven to twelve sit
            ' on its second line at Y 24.
            Assert.All(section.Cells.Take(6), Sub(c) Assert.Equal(0, c.Location.Y))
            Assert.All(section.Cells.Skip(6).Take(6), Sub(c) Assert.Equal(24, c.Location.Y))
            Assert.Equal(New Rectangle(0, 0, 31, 47), New Rectangle(section.Cells.Last().Location, section.Cells.Last().Size))
            ' Every header cell needs a Style; otherwise reading BackColor throws
            ' NullReferenceException and the test fails.
            Assert.All(section.Cells, Sub(c) Assert.NotEqual(c.Style.BackColor, c.Style.ForeColor))
            AssertTwoLineRow(template.Row)
            Assert.IsType(Of LabelCell)(CellNamed(template.Row.Cells, "chkDelete"))
        End Using
    End Sub

End Class
