Namespace Demo2008.Demo.Layout
Partial Public NotInheritable Class DenpyoTemplate
    Inherits GrapeCity.Win.MultiRow.Template

End Class
End Namespace
