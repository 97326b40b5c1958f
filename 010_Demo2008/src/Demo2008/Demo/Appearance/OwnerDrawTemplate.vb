' Defines a MultiRow template, listed in the toolbox, whose layout is built during construction.
Imports System.ComponentModel
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
<ToolboxItem(True)> _
Public NotInheritable Class OwnerDrawTemplate
    Inherits Template

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
End Namespace
