' Stand-in for the commercial multi-row grid control's template classes, which no registry
' serves here. It only holds the layout that a template's designer code sets, so that a
' caller can read it back: no drawing, editing or validation.

''' <summary>
''' A row template: one row and its column-header sections.
''' </summary>
Public Class Template
    Inherits System.ComponentModel.Component

    Public ReadOnly Property Row As New Row()
    Public ReadOnly Property ColumnHeaders As New List(Of ColumnHeaderSection)()
    Public Property Width As Integer
    Public Property Height As Integer

End Class

''' <summary>
''' A band of cells, kept in the order they were added.
''' </summary>
Public MustInherit Class Section
    Public ReadOnly Property Cells As New List(Of Cell)()
    Public Property Width As Integer
    Public Property Height As Integer
End Class

Public Class Row
    Inherits Section

    Public Property Border As Border
End Class

Public Class ColumnHeaderSection
    Inherits Section

    Public Property Name As String
End Class
