' Stand-in for the commercial multi-row grid control's styles, borders and enums: plain
' holders of what a template sets.

Public Class CellStyle
    Public Property BackColor As System.Drawing.Color
    Public Property Border As Border
    Public Property DisabledForeColor As System.Drawing.Color
    Public Property Font As System.Drawing.Font
    Public Property ForeColor As System.Drawing.Color
    Public Property ImageAlign As MultiRowContentAlignment
    Public Property ImeMode As System.Windows.Forms.ImeMode
    Public Property ImeSentenceMode As ImeSentenceMode
    Public Property SelectionBackColor As System.Drawing.Color
    Public Property SelectionForeColor As System.Drawing.Color
    Public Property TextAlign As MultiRowContentAlignment
    Public Property TextAngle As Single
    Public Property TextEffect As TextEffect
    Public Property TextImageRelation As MultiRowTextImageRelation
    Public Property TextIndent As Integer
    Public Property WordWrap As MultiRowTriState
End Class

Public Class Border
    Public Property Outline As Line
    Public Property Left As Line
    Public Property Top As Line
    Public Property Right As Line
    Public Property Bottom As Line
End Class

Public Structure Line
    Public ReadOnly Property Style As LineStyle
    Public ReadOnly Property Color As System.Drawing.Color

    Public Sub New(ByVal style As LineStyle, ByVal color As System.Drawing.Color)
        Me.Style = style
        Me.Color = color
    End Sub
End Structure

''' <summary>
''' Only Dotted exists in this stub, whereas the library's LineStyle also defines other border
''' styles.
''' </summary>
Public Enum LineStyle
    Dotted
End Enum

Public Enum TextEffect
    None
End Enum

Public Enum ImeSentenceMode
    [On]
End Enum

Public Enum CellButtonVisibility
    Always
End Enum

Public Enum HoverDirection
    None
End Enum

Public Enum ResizeMode
    None
End Enum

Public Enum MultiRowSelectionMode
    Row
    MultiRange
End Enum

Public Enum MultiRowTextImageRelation
    Overlay
    ImageBeforeText
End Enum

Public Enum MultiRowTriState
    [False]
    [True]
End Enum

Public Enum MultiRowContentAlignment
    MiddleLeft
    MiddleCenter
    MiddleRight
End Enum
