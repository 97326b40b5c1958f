Partial Public Class OfficeLookAndFeelTemplate
    Inherits GrapeCity.Win.MultiRow.Template
End Class
