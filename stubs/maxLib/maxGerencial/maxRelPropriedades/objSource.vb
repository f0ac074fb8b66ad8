' Stand-in for maxLib.maxGerencial.maxRelPropriedades.objSource (the maker's framework): one data source
' of a report, its rows (a DataTable or a list of objects) under the name of the layout's dataset.
Namespace maxLib.maxGerencial.maxRelPropriedades
    Public Class objSource
        Public Property SourceDados As Object
        Public Property TableNome As String
    End Class
End Namespace
