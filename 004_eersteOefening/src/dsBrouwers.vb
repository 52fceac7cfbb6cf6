' The brewers' data set: table Brouwers with the columns that daBrouwers maps and the form binds.
Public Class dsBrouwers
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        With Tables.Add("Brouwers").Columns
            .Add("BrouwerNummer", GetType(Integer))
            .Add("Naam", GetType(String))
            .Add("Adres", GetType(String))
            .Add("PostCode", GetType(Integer))
            .Add("Gemeente", GetType(String))
            .Add("Omzet", GetType(Integer))
        End With
    End Sub
End Class
