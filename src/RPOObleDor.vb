' Defines the class, whose constructor does nothing but call InitializeComponent.
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Data4Sql

Public Class RPOObleDor

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
