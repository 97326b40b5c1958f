Partial Class Tax1040Template
    Inherits GrapeCity.Win.MultiRow.Template

End Class
