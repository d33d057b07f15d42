' Stand-in for the commercial multi-row grid control's cell types: each cell holds the
' settings a template gives it, and does nothing with them.

Public MustInherit Class Cell
    Public Property Name As String
    Public Property Location As System.Drawing.Point
    Public Property Size As System.Drawing.Size
    Public Property Style As CellStyle
    Public Property TabIndex As Integer
    Public Property TabStop As Boolean
    Public Property Selectable As Boolean
    Public Property Value As Object
End Class

Public Class LabelCell
    Inherits Cell
End Class

Public Class NumericUpDownCell
    Inherits Cell

    Public Property DecimalPlaces As Integer
    Public Property HighlightText As Boolean
    Public Property Increment As Decimal
    Public Property InterceptArrowKeys As Boolean
    Public Property Maximum As Decimal
    Public Property Minimum As Decimal
    Public Property ShowSpinButton As CellButtonVisibility
    Public Property ShowSpinButtonInEditState As Boolean
    Public Property ThousandsSeparator As Boolean
End Class

Public Class CheckBoxCell
    Inherits Cell

    Public Property CheckAlign As System.Drawing.ContentAlignment
    Public Property Text As String
    Public Property TrueValue As Object
End Class

Public Class RowHeaderCell
    Inherits Cell

    Public Property ShowIndicator As Boolean
    Public Property ValueFormat As String
End Class

Public Class ColumnHeaderCell
    Inherits Cell

    Public Property FlatStyle As System.Windows.Forms.FlatStyle
    Public Property HoverDirection As HoverDirection
    Public Property ResizeMode As ResizeMode
    Public Property SelectionMode As MultiRowSelectionMode
End Class
