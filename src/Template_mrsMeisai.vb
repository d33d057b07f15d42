Imports GrapeCity.Win.MultiRow

Partial Public Class Template_mrsMeisai
    Inherits Template

End Class
